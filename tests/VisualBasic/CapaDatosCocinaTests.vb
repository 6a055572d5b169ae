' Tests drive ClsCocina over a DsMonitorCocina that each test builds itself. They feed it DsCocina
' sends, then check the monitor's tables, the events it raises and the datasets it answers with.
' Helpers make the pieces: Monitor seeds dish levels, Configuracion fills a settings row, Envio
' makes the header of one send and Linea adds lines. Only the state-cycle test skips ClsCocina; it
' works on the shared ClsGestorEstados instance after calling Inicializa.
Imports Xunit
Imports CapaDatosCocina
Imports CapaUtil
Imports CapaUtil.CompartidoTPV_Y_MonitorCocina

' CapaDatosCocina: the kitchen's data layer takes the point of sale's sends (DsCocina) into the
' monitor's orders (DsMonitorCocina) and answers the terminals with an order's open lines.
Public Class CapaDatosCocinaTests

    ''' <summary>
    ''' Envio writes these into every header, and the tests pass them back to ActualizarComanda and
    ''' to the query methods. A mismatch such as IMPRESORA + 1 or COMANDA + 1 is how tests reach the
    ''' "not mine" and "not held" paths.
    ''' </summary>
    Private Const IMPRESORA As Integer = 2
    Private Const TERMINAL As Integer = 3
    Private Const COMANDA As Integer = 57

    ''' <summary>
    ''' The row comes from NewConfiguracionMonitorRow and is never added to its table, so only the
    ''' fields set here matter. NombreParaTPV comes back as IdEmisor in the status answer, and
    ''' ComportamientoCambios is the one value the tests vary.
    ''' </summary>
    Private Shared Function Configuracion(comportamientoCambios As Byte) As DsConfigCocina.ConfiguracionMonitorRow
        Dim dr As DsConfigCocina.ConfiguracionMonitorRow = New DsConfigCocina.ConfiguracionMonitorDataTable().NewConfiguracionMonitorRow()
        dr.ComportamientoCambios = comportamientoCambios
        dr.BorrarMesasFacturadas = True
        dr.NombreParaTPV = "Cocina 1"
        Return dr
    End Function

    ''' <summary>
    ''' Lines name their level by number, so levels 1 to 9 exist before any send arrives. Only level
    ''' 1 is given a name, and the status test expects an empty-named level 2 to come back described
    ''' as "NIVEL 2 " with a trailing space.
    ''' </summary>
    Private Shared Function Monitor() As DsMonitorCocina
        Dim ds As New DsMonitorCocina
        For nivel As Byte = 1 To 9
            ds.NivelPlatos.AddNivelPlatosRow(nivel, If(nivel = 1, "ENTRANTES", ""), 0, 0)
        Next
        Return ds
    End Function

    ''' <summary>A send of order 57 (terminal 3, table 12 of TERRAZA) for printer 2.</summary>
    Private Shared Function Envio(tipoEnvio As zClsImpresion.TiposEnvioCocina) As DsCocina
        Dim ds As New DsCocina
        ' One Date.Now feeds both the day column and the timestamp, so they can't fall on
        ' different days around midnight.
        Dim ahora As Date = Date.Now
        ' Arguments are positional in the column order of Cocina_Cabecera; the tests rely only on
        ' the send type, printer, salon name, table, terminal and order number placed here.
        ds.Cocina_Cabecera.AddCocina_CabeceraRow(1, tipoEnvio, IMPRESORA, 1, 4, "TERRAZA", 12, TERMINAL, "CAJA", COMANDA, ahora.Date, 1, ahora,
                                                 7, "ANA", 7, "ANA", 2, 0, "", 0, "", "", "", 0, "", "", "", "", "", 0, "", "", 1, ahora, 0, "", "")
        Return ds
    End Function

    ''' <summary>
    ''' Units go into two columns and the text into two, so the same value sits in both copies of
    ''' each.
    ''' </summary>
    Private Shared Sub Linea(ds As DsCocina, nivel As Integer, linea As Integer, unidades As Decimal, descripcion As String)
        ' FindByIdNivel looks up the key first, so two lines on one level add the level row once
        ' instead of failing on a duplicate key.
        If ds.Cocina_Nivel.FindByIdNivel(1, nivel) Is Nothing Then ds.Cocina_Nivel.AddCocina_NivelRow(1, nivel)
        ds.Cocina_Lineas.AddCocina_LineasRow(1, nivel, linea, unidades, unidades, descripcion, descripcion, 0, 0, True, False, False, 0, 0)
    End Sub

    ''' <summary>
    ''' A first send returns 1 and raises ComandaAnyadida with the new header. It creates one
    ''' monitor line and one level row per kitchen line, and the line comment is hung under its
    ''' dish.
    ''' </summary>
    <Fact>
    Public Sub UnEnvioNuevoEntraComoComandaConSusLineasYComentarios()
        Dim dsMonitor = Monitor()
        Dim cocina As New ClsCocina(dsMonitor, Configuracion(0))
        Dim anyadida As DsMonitorCocina.CabeceraComandaRow = Nothing
        ' The lambda keeps the row the event hands over, so the assertions can read the header
        ' ClsCocina built.
        AddHandler cocina.ComandaAnyadida, Sub(dr) anyadida = dr

        Dim envio1 = Envio(zClsImpresion.TiposEnvioCocina.Normal)
        Linea(envio1, 1, 1, 2, "ENSALADA")
        Linea(envio1, 2, 2, 1, "ENTRECOT")
        envio1.Cocina_Comentarios_Lineas.AddCocina_Comentarios_LineasRow(1, 2, 1, 1, "POCO HECHO")

        Assert.Equal(1, cocina.ActualizarComanda(envio1, IMPRESORA))

        Assert.NotNull(anyadida)
        Assert.Equal("TERRAZA", anyadida.NombreSalon)
        Assert.Equal(2, dsMonitor.ComandasLineas.Count)
        Assert.Equal(2, dsMonitor.ComandaNiveles.Count)
        ' Select with a filter string returns plain DataRow objects, so the cast is needed to
        ' reach the typed columns and child rows.
        Dim entrecot = CType(dsMonitor.ComandasLineas.Select("Descripcion = 'ENTRECOT'")(0), DsMonitorCocina.ComandasLineasRow)
        Assert.Equal(CByte(2), entrecot.Nivel)
        Assert.Equal("POCO HECHO", entrecot.GetLineasComentariosRows().Single().Descripcion)

        ' A send for another printer changes nothing.
        Assert.Equal(-1, cocina.ActualizarComanda(Envio(zClsImpresion.TiposEnvioCocina.Normal), IMPRESORA + 1))
    End Sub

    ''' <summary>
    ''' A cancellation send for the same level and line drops that dish from the open lines. The
    ''' status answer then holds one header, the remaining line, its level and its comment as a
    ''' subline.
    ''' </summary>
    <Fact>
    Public Sub ElEstadoDeLaComandaDaSusLineasAbiertasPorNivelConSublineas()
        Dim dsMonitor = Monitor()
        Dim cocina As New ClsCocina(dsMonitor, Configuracion(0))
        Dim envio1 = Envio(zClsImpresion.TiposEnvioCocina.Normal)
        Linea(envio1, 1, 1, 2, "ENSALADA")
        Linea(envio1, 2, 2, 1, "ENTRECOT")
        envio1.Cocina_Comentarios_Lineas.AddCocina_Comentarios_LineasRow(1, 2, 1, 1, "POCO HECHO")
        cocina.ActualizarComanda(envio1, IMPRESORA)
        ' The salad is cancelled from the point of sale: it leaves the open lines.
        Dim anulacion = Envio(zClsImpresion.TiposEnvioCocina.Anulacion)
        Linea(anulacion, 1, 1, 2, "ENSALADA")
        cocina.ActualizarComanda(anulacion, IMPRESORA)

        Dim estado As DsEmisionCocina = cocina.DameEstadoComanda(COMANDA, TERMINAL)

        Assert.Equal("Cocina 1", estado.Cabecera.Single().IdEmisor)
        Dim lineaEnviada = estado.Lineas.Single()
        Assert.Equal("ENTRECOT", lineaEnviada.Descripcion)
        Assert.Equal("NIVEL 2 ", estado.Niveles.Single().Descripcion)
        Assert.Equal("POCO HECHO", estado.SubLineas.Single().Descripcion)
        ' An order the monitor doesn't hold gives an empty answer.
        Assert.Equal(0, cocina.DameEstadoComanda(COMANDA + 1, TERMINAL).Cabecera.Count)
    End Sub

    <Fact>
    Public Sub UnCambioDeDescripcionTachaLaLineaYAnyadeOtraVersion()
        Dim dsMonitor = Monitor()
        Dim cocina As New ClsCocina(dsMonitor, Configuracion(2)) ' CambioDirecto, but a new text always crosses out
        Dim envio1 = Envio(zClsImpresion.TiposEnvioCocina.Normal)
        Linea(envio1, 1, 1, 1, "SOPA")
        cocina.ActualizarComanda(envio1, IMPRESORA)

        Dim cambio = Envio(zClsImpresion.TiposEnvioCocina.Cambio)
        Linea(cambio, 1, -1, 1, "SOPA SIN SAL")
        cocina.ActualizarComanda(cambio, IMPRESORA)

        ' The second argument sorts by NumCambio ascending, which puts the original at index 0 and
        ' the new version at index 1.
        Dim versiones = dsMonitor.ComandasLineas.Select("Linea = 1", "NumCambio").Cast(Of DsMonitorCocina.ComandasLineasRow)().ToList()
        Assert.Equal(2, versiones.Count)
        Assert.Equal(CShort(EstadosLineaComandaMonitorCocina.Anulada), versiones(0).EstadoLinea)
        Assert.Equal("SOPA SIN SAL", versiones(1).Descripcion)
        Assert.Equal(1, versiones(1).NumCambio)
    End Sub

    ''' <summary>
    ''' A claim returns -1 and leaves the single line alone. It adds one unread notice keyed to the
    ''' order.
    ''' </summary>
    <Fact>
    Public Sub UnaReclamacionEsUnAvisoYNoTocaLasLineas()
        Dim dsMonitor = Monitor()
        Dim cocina As New ClsCocina(dsMonitor, Configuracion(0))
        Dim envio1 = Envio(zClsImpresion.TiposEnvioCocina.Normal)
        Linea(envio1, 1, 1, 2, "CROQUETAS")
        cocina.ActualizarComanda(envio1, IMPRESORA)

        Dim reclamacion = Envio(zClsImpresion.TiposEnvioCocina.Reclamacion)
        Linea(reclamacion, 1, 1, 2, "CROQUETAS")
        Assert.Equal(-1, cocina.ActualizarComanda(reclamacion, IMPRESORA))

        Assert.Equal(1, dsMonitor.ComandasLineas.Count)
        Dim aviso = dsMonitor.AvisoDeComanda.Single()
        ' The 0.### format drops trailing zeros, so 2 units read "2x" and 2.5 would read "2.5x".
        Assert.Equal($"Reclamación: {2:0.###}x CROQUETAS", aviso.Mensaje)
        Assert.Equal(CDec(COMANDA), aviso.NumComanda)
        Assert.False(aviso.Leido)
    End Sub

    <Fact>
    Public Sub OtroMonitorPasaUnaLineaYLaComandaLoRecoge()
        Dim dsMonitor = Monitor()
        Dim cocina As New ClsCocina(dsMonitor, Configuracion(0))
        Dim envio1 = Envio(zClsImpresion.TiposEnvioCocina.Normal)
        Linea(envio1, 1, 1, 1, "PAELLA")
        cocina.ActualizarComanda(envio1, IMPRESORA)
        Dim cambiada As DsMonitorCocina.ComandasLineasRow = Nothing
        ' The handler is attached after the first send, so it records only the change that
        ' SetEstadoLinea makes.
        AddHandler cocina.ComandaLineaEstadoModificadoExterno, Sub(dr) cambiada = dr

        ' The 9 passed last is the value later found in MinutosDesdeAltaHastaPasado.
        cocina.SetEstadoLinea(COMANDA, TERMINAL, 1, 0, EstadosLineaComandaMonitorCocina.Pasada, 9)

        Assert.Equal(CShort(EstadosLineaComandaMonitorCocina.Pasada), cambiada.EstadoLinea)
        Assert.Equal(CShort(9), cambiada.MinutosDesdeAltaHastaPasado)
        ' DameLineasDelEstado filters by state: PAELLA appears under Pasada, and nothing is left
        ' under LineaNueva.
        Assert.Equal("PAELLA", cocina.DameLineasDelEstado(COMANDA, TERMINAL, EstadosLineaComandaMonitorCocina.Pasada).Lineas.Single().Descripcion)
        Assert.Equal(0, cocina.DameLineasDelEstado(COMANDA, TERMINAL, EstadosLineaComandaMonitorCocina.LineaNueva).Lineas.Count)
    End Sub

    <Fact>
    Public Sub ElCicloDeEstadosVuelveAlPrincipioTrasPasado()
        ' Inicializa configures the shared instance that Instancia returns. The cycle asserted
        ' below holds for this combination of flags only.
        ClsGestorEstados.Inicializa(True, False, False, False)
        Dim g = ClsGestorEstados.Instancia()
        ' With these flags the cycle runs SinEstado, Cantada, Pasado and back to SinEstado.
        Assert.Equal(EstadosLineaComandaMonitorCocina.Cantada, g.SiguienteEstado(EstadosLineaComandaMonitorCocina.SinEstado))
        Assert.Equal(EstadosLineaComandaMonitorCocina.Pasado, g.SiguienteEstado(EstadosLineaComandaMonitorCocina.Cantada))
        Assert.Equal(EstadosLineaComandaMonitorCocina.SinEstado, g.SiguienteEstado(EstadosLineaComandaMonitorCocina.Pasado))
        ' Blocked lines never move on.
        Assert.Equal(EstadosLineaComandaMonitorCocina.Bloqueado, g.SiguienteEstado(EstadosLineaComandaMonitorCocina.Bloqueado))
    End Sub

    <Fact>
    Public Sub UnCambioTraeUnPlatoNuevoDelMenuConSusComentarios()
        Dim dsMonitor = Monitor()
        Dim cocina As New ClsCocina(dsMonitor, Configuracion(0))
        Dim envio1 = Envio(zClsImpresion.TiposEnvioCocina.Normal)
        Linea(envio1, 1, 1, 1, "MENU DIA")
        cocina.ActualizarComanda(envio1, IMPRESORA)

        ' The change adds the menu's dessert, line 2 of the menu in kitchen line 1.
        Dim cambio = Envio(zClsImpresion.TiposEnvioCocina.Cambio)
        Linea(cambio, 1, -1, 1, "MENU DIA")
        ' Rows.Add fills the menu tables by column position; the values must match the kitchen
        ' line added just above for the dessert to attach to it.
        cambio.Cocina_Menu.Rows.Add(1, 1, -1, -2, 1, 1, "FLAN", False, 0)
        cambio.Cocina_Comentarios_Menu.Rows.Add(1, 1, -1, -2, 1, 1, "SIN NATA")
        ' The dessert shows up as its own monitor line with the menu comment attached to it.
        cocina.ActualizarComanda(cambio, IMPRESORA)

        Dim flan = CType(dsMonitor.ComandasLineas.Select("Descripcion = 'FLAN'").Single(), DsMonitorCocina.ComandasLineasRow)
        Assert.Equal("SIN NATA", flan.GetLineasComentariosRows().Single().Descripcion)
    End Sub

    <Fact>
    Public Sub UnaLineaTraspasadaAOtraComandaDejaNotaEnLasDos()
        Dim dsMonitor = Monitor()
        Dim cocina As New ClsCocina(dsMonitor, Configuracion(0))
        Dim envio1 = Envio(zClsImpresion.TiposEnvioCocina.Normal)
        Linea(envio1, 1, 1, 1, "PAELLA")
        cocina.ActualizarComanda(envio1, IMPRESORA)
        Dim Info As New ICocina.InfoTrapaso With {
            .InfoComandaOrigen = New ICocina.InfoTrapaso.InfoTraspasoComanda With {.Terminal = TERMINAL, .Numero = COMANDA, .NumeroReferencia = 12, .TipoComanda = 1, .SalonCodigo = 4},
            .InfoComandaDestino = New ICocina.InfoTrapaso.InfoTraspasoComanda With {.Terminal = TERMINAL, .Numero = COMANDA + 1, .NumeroReferencia = 13, .TipoComanda = 1, .SalonCodigo = 4},
            .Lineas = New List(Of ICocina.InfoTrapaso.LinTraspaso) From {New ICocina.InfoTrapaso.LinTraspaso With {.LinOrigen = 1, .LinDestino = 1}}}

        cocina.TraspasarLineas(Info)

        ' The numbers in brackets are the NumeroReferencia values 12 and 13, not the order
        ' numbers. The assertion also fixes the order, with the origin's note first.
        Assert.Equal({"Traspasada a (13)", "Traspasada desde (12)"}, dsMonitor.LineasTraspasos.Select(Function(n) n.Descripcion).ToArray())
    End Sub

End Class
