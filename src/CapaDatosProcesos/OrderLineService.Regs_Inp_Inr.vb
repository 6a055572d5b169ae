Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zDecimales
Imports CapaDatosProcesos.InterfacesComanda

''' <summary>
''' The steps that complete a line of a remote order added to an order (the same sub-table steps
''' as OrderLineBuilderBase's).
''' </summary>
Partial Public Class OrderLineService

    ''' <summary>A line must have units and a price that is not negative.</summary>
    Private Function Regs_Inp_Inr(ByVal Prd As ComandaLinea) As AddOrderItemsCommand.AddOrderItemsStep
        If Prd Is Nothing OrElse Prd.Unidades = 0 OrElse Prd.Precio < 0 Then Return AddOrderItemsCommand.AddOrderItemsStep.LineaNoValida
        Return AddOrderItemsCommand.AddOrderItemsStep.OK
    End Function

    ''' <summary>
    ''' The parts the line is made of: menu dishes, fast-food ingredients and pack lines.
    ''' </summary>
    Private Function Set_Number_Order(ByVal Cmd As Order2, ByVal RL As DsComandas.Comandas_LineasRow, ByVal De As PosTerminalConfig, ByVal PerfilTarifa As Integer,
                                      ByVal RP As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal R As DsParametrosTpv.Tpv_ArticulosRow, ByVal Prd As ComandaLinea) As AddOrderItemsCommand.AddOrderItemsStep
        OrderLineBuilderBase.AnyadirMenu(Cmd, RL, Prd, De)
        OrderLineBuilderBase.AnyadirFastfood(Cmd, RL, Prd)
        OrderLineBuilderBase.AnyadirPack(Cmd, RL, Prd)
        Return AddOrderItemsCommand.AddOrderItemsStep.OK
    End Function

    ''' <summary>
    ''' A free-description article takes the text the remote order gives for it in all its
    ''' descriptions.
    ''' </summary>
    Private Function Set_All_Descriptions(ByVal Cmd As Order2, ByVal RL As DsComandas.Comandas_LineasRow, ByVal RP As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                                          ByVal R As DsParametrosTpv.Tpv_ArticulosRow, ByVal Prd As ComandaLinea) As AddOrderItemsCommand.AddOrderItemsStep
        Dim libre As Boolean = (RP IsNot Nothing AndAlso Not RP.IsNull("Descripcion_Libre") AndAlso RP.Descripcion_Libre) OrElse
                               (RP Is Nothing AndAlso R IsNot Nothing AndAlso Not R.IsNull("Es_Descripcion_Libre") AndAlso R.Es_Descripcion_Libre)
        If libre AndAlso Not String.IsNullOrWhiteSpace(Prd.Descripcion) AndAlso Prd.Descripcion.Trim() <> RL.Descripcion.Trim() Then
            RL.Descripcion = Prd.Descripcion
            RL.Descripcion_Ticket = RL.Descripcion
            RL.Descripcion_Display = RL.Descripcion
            RL.Descripcion_Cocina = RL.Descripcion
            RL.Descripcion_Modificada = True
        End If
        Return AddOrderItemsCommand.AddOrderItemsStep.OK
    End Function

    ''' <summary>
    ''' A line that comes without a price (and is not an invitation) takes the article's price of
    ''' the order's price list (PVP1..PVP5), from its profile when it has one.
    ''' </summary>
    Private Function Regs_PrecioCand(ByVal Cmd As Order2, ByVal RL As DsComandas.Comandas_LineasRow, ByVal De As PosTerminalConfig, ByVal PerfilTarifa As Integer,
                                     ByVal RP As DsPerfilesTpv.Tpv_ArticulosPerfilRow, ByVal R As DsParametrosTpv.Tpv_ArticulosRow, ByVal Prd As ComandaLinea) As AddOrderItemsCommand.AddOrderItemsStep
        If RL.Precio <> 0 OrElse Prd.Invitation Then Return AddOrderItemsCommand.AddOrderItemsStep.OK
        Dim columna As String = "PVP" & Math.Min(Math.Max(PerfilTarifa, 1), 5).ToString()
        Dim fila As DataRow = If(RP IsNot Nothing, DirectCast(RP, DataRow), DirectCast(R, DataRow))
        If fila IsNot Nothing AndAlso fila.Table.Columns.Contains(columna) AndAlso Not fila.IsNull(columna) Then
            RL.Precio = FPrecio(CDec(fila(columna)))
            RL.Precio_Teorico_Venta = RL.Precio
            RL.Precio_Sin_Invita = RL.Precio
        End If
        Return AddOrderItemsCommand.AddOrderItemsStep.OK
    End Function

    ''' <summary>
    ''' The supplements and comments of the line.
    ''' </summary>
    Private Function Set_Extras_Linea(ByVal Cmd As Order2, ByVal RL As DsComandas.Comandas_LineasRow, ByVal Prd As ComandaLinea) As AddOrderItemsCommand.AddOrderItemsStep
        OrderLineBuilderBase.AnyadirSuplementos(Cmd, RL, Prd)
        OrderLineBuilderBase.AnyadirComentarios(Cmd, RL, Prd.Comentarios, 0, 0)
        Return AddOrderItemsCommand.AddOrderItemsStep.OK
    End Function

    ''' <summary>
    ''' The line takes the order's shift and, with a series that charges one VAT rate for the
    ''' whole ticket, that rate.
    ''' </summary>
    Private Function Set_RcmdTurno(ByVal Cmd As Order2, ByVal RL As DsComandas.Comandas_LineasRow, ByVal TComanda As CapaUtil.ModTiposTpv.TiposComanda, ByVal De As PosTerminalConfig,
                                   ByVal PerfilTarifa As Integer, ByVal IvaForzado As TerminalSeriesCatalog, ByVal RP As DsPerfilesTpv.Tpv_ArticulosPerfilRow,
                                   ByVal R As DsParametrosTpv.Tpv_ArticulosRow, ByVal Prd As ComandaLinea) As AddOrderItemsCommand.AddOrderItemsStep
        If RL.Table.Columns.Contains("Turno") AndAlso Not Cmd.Cabecera.IsNull("Turno") Then RL("Turno") = Cmd.Cabecera.Turno
        If ModoTrabajoIVA(TComanda, IvaForzado) = CapaUtil.ModTiposTpv.ModosTrabajoIVA.IVAGeneral Then
            RL.Codigo_IVA = Codigo_IVA_Simplificado(TComanda, IvaForzado)
            RL.IVA = IVA_Simplificado(TComanda, IvaForzado)
        End If
        Return AddOrderItemsCommand.AddOrderItemsStep.OK
    End Function

    ''' <summary>
    ''' The article must be sold at the terminal.
    ''' </summary>
    Private Function Set_RcmdMiscelaneo(ByVal RL As DsComandas.Comandas_LineasRow, ByVal Prd As ComandaLinea, ByVal De As PosTerminalConfig,
                                        ByVal R As DsParametrosTpv.Tpv_ArticulosRow) As AddOrderItemsCommand.AddOrderItemsStep
        If R IsNot Nothing AndAlso Not R.IsNull("Es_Vendible") AndAlso Not R.Es_Vendible Then Return AddOrderItemsCommand.AddOrderItemsStep.ArticuloNoVendible
        Return AddOrderItemsCommand.AddOrderItemsStep.OK
    End Function

    ''' <summary>
    ''' The series the terminal uses for this type of order (Nothing without one).
    ''' </summary>
    Private Shared Function SerieDelTipo(ByVal TComanda As CapaUtil.ModTiposTpv.TiposComanda, ByVal Series As TerminalSeriesCatalog) As DsSeriesTpv.SeriesTpvRow
        If Series Is Nothing Then Return Nothing
        Dim serie As String = Series.ObtenerSerieTipo(TComanda)
        If String.IsNullOrEmpty(serie) Then Return Nothing
        Return FiscalRegistry.LeerSerieFiltrada(serie)
    End Function

    ''' <summary>How the series of the order type charges VAT (per article or one rate).</summary>
    Private Function ModoTrabajoIVA(ByVal TComanda As CapaUtil.ModTiposTpv.TiposComanda, ByVal Series As TerminalSeriesCatalog) As CapaUtil.ModTiposTpv.ModosTrabajoIVA
        Return OrderLineBuilderBase.ModoIvaSerie(SerieDelTipo(TComanda, Series))
    End Function

    Private Function Codigo_IVA_Simplificado(ByVal TComanda As CapaUtil.ModTiposTpv.TiposComanda, ByVal Series As TerminalSeriesCatalog) As Decimal
        Return OrderLineBuilderBase.CodigoIvaSerie(SerieDelTipo(TComanda, Series))
    End Function

    Private Function IVA_Simplificado(ByVal TComanda As CapaUtil.ModTiposTpv.TiposComanda, ByVal Series As TerminalSeriesCatalog) As Decimal
        Return OrderLineBuilderBase.PorcentajeIvaSerie(SerieDelTipo(TComanda, Series))
    End Function

End Class
