Imports Xunit
Imports Handys

' Handys: what the server sends to the waiters' handhelds travels as protobuf messages; these
' are built the way the part's own builders fill them (lists and headers filled in place).
Public Class HandysTests

    ''' <summary>
    ''' Serializes the message with protobuf-net into a memory stream and reads a new instance of
    ''' the same type back, so each test checks what survives the wire rather than the object it
    ''' built. Position must go back to 0 because Serialize leaves the stream at its end, and
    ''' without the rewind Deserialize would find nothing to read.
    ''' </summary>
    Private Shared Function IdaYVuelta(Of T)(Mensaje As T) As T
        Using Flujo As New IO.MemoryStream
            ProtoBuf.Serializer.Serialize(Flujo, Mensaje)
            Flujo.Position = 0
            Return ProtoBuf.Serializer.Deserialize(Of T)(Flujo)
        End Using
    End Function

    ''' <summary>
    ''' Builds one profile holding one of each nested catalogue list: departments with articles,
    ''' comment groups, menu groups and supplement profiles. The round trip must keep every level.
    ''' </summary>
    <Fact>
    Public Sub ElCatalogoDelPerfilLlegaAlHandyConDepartamentosComentariosMenusYSuplementos()
        Dim Paquete As New ProtoBDAndroid()
        Dim Perfil As New ProtoBDAndroid.ProtoPerfil() With {.Id = 7}
        Paquete.Perfiles.Add(Perfil)
        ' The parent department has no articles but has HaySubDepartamentos set. The child below
        ' points back at it through IdSuperDepartamento = 1.
        Dim Padre As New ProtoBDAndroid.ProtoPerfil.ProtoDepartamento() With {.Id = 1, .Codigo = 10, .Descripcion = "Bebidas", .IdSuperDepartamento = 0, .HaySubDepartamentos = True}
        Dim Hijo As New ProtoBDAndroid.ProtoPerfil.ProtoDepartamento() With {.Id = 2, .Codigo = 11, .Descripcion = "Refrescos", .IdSuperDepartamento = Padre.Id, .HaySubDepartamentos = False}
        ' The article code 1234567890123 is beyond Int32 range, so this checks that a Long field
        ' keeps every digit through the wire.
        Hijo.Articulos.Add(New ProtoBDAndroid.ProtoPerfil.ProtoArticulo() With {.Id = 1, .Codigo = 1234567890123L, .Descripcion = "Cola", .IdDepartamento = Hijo.Id})
        ' The child is added before the parent. The assertion at 120 expects Refrescos then
        ' Bebidas, so the list keeps the order it was filled in rather than any hierarchy or code
        ' order.
        Perfil.Departamentos.Add(Hijo)
        Perfil.Departamentos.Add(Padre)
        Dim Grupo As New ProtoBDAndroid.ProtoPerfil.ProtoGrupoDeComentario() With {.Id = 1, .Perfil = 7, .Descripcion = "Punto"}
        Grupo.Comentarios.Add(New ProtoBDAndroid.ProtoPerfil.ProtoComentario() With {.Id = 1, .Codigo = 3, .Descripcion = "Poco hecho", .Grupo = Grupo.Id})
        Perfil.GruposDeComentarios.Add(Grupo)
        Dim Primero As New ProtoBDAndroid.ProtoPerfil.ProtoGrupoDeMenu() With {.Id = 1, .Codigo = 5, .Descripcion = "Primeros"}
        Primero.ArticulosMenus.Add(New ProtoBDAndroid.ProtoPerfil.ProtoMenuArticulo() With {.Id = 1, .Codigo = 900, .Descripcion = "Sopa", .Grupo = Primero.Id})
        Perfil.GruposDeMenus.Add(Primero)
        Dim Suplementos As New ProtoBDAndroid.ProtoPerfil.ProtoPerfildeSuplemento() With {.Id = 4, .Descripcion = "Salsas"}
        Suplementos.Suplementos.Add(New ProtoBDAndroid.ProtoPerfil.ProtoSuplementoArticulo() With {.Id = 1, .Codigo = 77, .Descripcion = "Alioli", .Perfil = Suplementos.Id})
        Perfil.PerfilesDeSuplementos.Add(Suplementos)

        Dim Leido = IdaYVuelta(Paquete)

        Dim PerfilLeido = Assert.Single(Leido.Perfiles)
        Assert.Equal(7, PerfilLeido.Id)
        Assert.Equal({"Refrescos", "Bebidas"}, PerfilLeido.Departamentos.Select(Function(d) d.Descripcion).ToArray())
        Assert.Equal(1, PerfilLeido.Departamentos(0).IdSuperDepartamento)
        Assert.True(PerfilLeido.Departamentos(1).HaySubDepartamentos)
        Assert.Equal(1234567890123L, Assert.Single(PerfilLeido.Departamentos(0).Articulos).Codigo)
        ' The parent's empty article list comes back empty rather than failing. The salon designs
        ' list, never touched, is checked the same way at 128.
        Assert.Empty(PerfilLeido.Departamentos(1).Articulos)
        Assert.Equal("Poco hecho", Assert.Single(Assert.Single(PerfilLeido.GruposDeComentarios).Comentarios).Descripcion)
        Assert.Equal("Sopa", Assert.Single(Assert.Single(PerfilLeido.GruposDeMenus).ArticulosMenus).Descripcion)
        Assert.Equal(4, Assert.Single(Assert.Single(PerfilLeido.PerfilesDeSuplementos).Suplementos).Perfil)
        Assert.Empty(Leido.DisenyosSalon)
    End Sub

    ''' <summary>
    ''' The payment screen's message holds a header of display strings, the payment methods offered
    ''' and the payments already made. The last two are lists of the same ProtoLineaPago type.
    ''' </summary>
    <Fact>
    Public Sub LaPantallaDePagosLlevaCabeceraFormasDePagoYPagos()
        Dim Pagos As New ProtoPagos()
        ' The header's fields are set without creating InfoCabecera first, so the message must
        ' construct it itself. The amounts travel as formatted text, not as numbers.
        Pagos.InfoCabecera.Descripcion = "Mesa 12"
        Pagos.InfoCabecera.Mesa = "12"
        ' SubMesa is set to the empty string, and the assertion at 151 checks that it arrives as
        ' "".
        Pagos.InfoCabecera.SubMesa = ""
        Pagos.InfoCabecera.Total = "25,50 EUR"
        Pagos.InfoCabecera.Propina = "0,00"
        Pagos.InfoCabecera.ImportePendiente = "5,50 EUR"
        Pagos.InfoCabecera.EstadoPagoDocumento = ProtoPagos.enumEstadoProgreso.NoIniciado
        For Each Tipo In {ProtoPagos.enumTipoPago.Efectivo, ProtoPagos.enumTipoPago.Hotel}
            ' Each method's Id is the enum value through CInt, and Descripcion1 is its name.
            ' Importe stays empty because no amount is entered yet.
            Dim Forma As New ProtoLineasPago.ProtoLineaPago With {.Id = CInt(Tipo), .Descripcion1 = Tipo.ToString(), .Descripcion2 = "", .Importe = "", .Tipo = Tipo, .EstadoPago = ProtoPagos.enumEstadoProgreso.NoIniciado}
            ' Only Hotel gets Modificar False. The assertions at 153 and 154 read the two methods
            ' back in the loop's order, Efectivo first.
            Forma.PermisosImporte.Modificar = Tipo <> ProtoPagos.enumTipoPago.Hotel
            Pagos.FormasDePago.Lineas.Add(Forma)
        Next
        ' The one finished payment of 20,00 matches the header's strings: 25,50 total minus 20,00
        ' leaves the 5,50 shown as pending.
        Pagos.Pagos.Lineas.Add(New ProtoLineasPago.ProtoLineaPago With {.Id = 1, .Descripcion1 = "Efectivo", .Descripcion2 = "", .Importe = "20,00", .Tipo = ProtoPagos.enumTipoPago.Efectivo, .EstadoPago = ProtoPagos.enumEstadoProgreso.Finalizado})

        Dim Leido = IdaYVuelta(Pagos)

        Assert.Equal("5,50 EUR", Leido.InfoCabecera.ImportePendiente)
        Assert.Equal("", Leido.InfoCabecera.SubMesa)
        Assert.Equal(2, Leido.FormasDePago.Lineas.Count)
        Assert.True(Leido.FormasDePago.Lineas(0).PermisosImporte.Modificar)
        Assert.False(Leido.FormasDePago.Lineas(1).PermisosImporte.Modificar)
        Assert.Equal(ProtoPagos.enumTipoPago.Hotel, Leido.FormasDePago.Lineas(1).Tipo)
        Dim Pago = Assert.Single(Leido.Pagos.Lineas)
        Assert.Equal(ProtoPagos.enumEstadoProgreso.Finalizado, Pago.EstadoPago)
        Assert.Equal("20,00", Pago.Importe)
    End Sub

    ''' <summary>
    ''' A freshly constructed ProtoPermisos, with every field left at its default, is serialized and
    ''' its exact bytes are compared.
    ''' </summary>
    <Fact>
    Public Sub LosPermisosYEstadosPorDefectoTambienViajan()
        ' The handheld's reader requires these fields; a False or a zero value must still be written.
        Dim Bytes As Byte()
        ' ToArray returns everything written regardless of Position, so no rewind is needed here,
        ' unlike IdaYVuelta.
        Using Flujo As New IO.MemoryStream
            ProtoBuf.Serializer.Serialize(Flujo, New ProtoPermisos())
            Bytes = Flujo.ToArray()
        End Using
        ' Eight bytes are expected. A serializer that skipped default values would leave the
        ' stream empty and fail here.
        Assert.Equal(New Byte() {&H8, 0, &H10, 0, &H18, 0, &H20, 0}, Bytes)
    End Sub

    ''' <summary>
    ''' The header and the order are written one after the other into a single stream, each preceded
    ''' by its length as a base-128 varint. This lets several messages share one stream.
    ''' </summary>
    <Fact>
    Public Sub LaComandaSeEnviaConPrefijoDeLongitudYSeLeeMensajeAMensaje()
        Dim Comanda As New ProtoComanda With {.MesaYSubmesa = "12/1", .Total = "18,00", .MostrarTodasLasSubmesas = False, .PaxPendientesDeAsignar = True}
        Comanda.Lineas.Add(New ProtoComanda.LineaComanda With {.Id = 1, .Unidades = "2,00", .Descripcion = "Caña", .Nivel = 1, .CodigoPLU = "101", .TipoDesglose = ProtoComanda.LineaComanda.enumTipoDesglose.SinDesglose, .TipoEnvioCocina = ProtoComanda.LineaComanda.enumModificadorCocina.SinCocina, .Submesa = 1, .MostrarSubmesa = False, .ConsumicionAsignada = True})
        Dim Cabecera As New ProtoComandaInfoCabecera With {.NumeroMesaYSubmesa = "12/1", .TotalComanda = "18,00", .EsVentaDirecta = False, .HayCuponesAsignados = False}
        ' Two permissions are added in this order, and the assertion at 190 expects the same order
        ' back from the repeated enum field.
        Cabecera.PermisosEnComanda.Add(PermisosComanda.INVITACION)
        Cabecera.PermisosEnComanda.Add(PermisosComanda.COCINA)

        Dim Comandas As ProtoComanda, Cabeceras As ProtoComandaInfoCabecera
        Using Flujo As New IO.MemoryStream
            ' A protobuf message has no end marker of its own. Without the prefix, reading the
            ' first message would swallow the second, and the prefix lets each read stop at its
            ' own message.
            ProtoBuf.Serializer.SerializeWithLengthPrefix(Flujo, Cabecera, ProtoBuf.PrefixStyle.Base128)
            ProtoBuf.Serializer.SerializeWithLengthPrefix(Flujo, Comanda, ProtoBuf.PrefixStyle.Base128)
            Flujo.Position = 0
            ' The reads must follow the order of the writes and use the same PrefixStyle.
            Cabeceras = ProtoBuf.Serializer.DeserializeWithLengthPrefix(Of ProtoComandaInfoCabecera)(Flujo, ProtoBuf.PrefixStyle.Base128)
            Comandas = ProtoBuf.Serializer.DeserializeWithLengthPrefix(Of ProtoComanda)(Flujo, ProtoBuf.PrefixStyle.Base128)
            ' Position equal to Length proves that the two reads consumed the whole stream with
            ' nothing left over.
            Assert.Equal(Flujo.Length, Flujo.Position)
        End Using

        Assert.Equal({PermisosComanda.INVITACION, PermisosComanda.COCINA}, Cabeceras.PermisosEnComanda.ToArray())
        Assert.True(Comandas.PaxPendientesDeAsignar)
        Dim Linea = Assert.Single(Comandas.Lineas)
        Assert.Equal("Caña", Linea.Descripcion)
        Assert.True(Linea.ConsumicionAsignada)
    End Sub

    ''' <summary>
    ''' The kitchen detail nests monitors, then levels, then lines, then sublines. A subline can
    ''' hold further sublines of its own type.
    ''' </summary>
    <Fact>
    Public Sub ElDetalleDeCocinaAnidaMonitoresNivelesLineasYSublineas()
        ' These lists are assigned in the initializers, including an empty SubSubLineas, instead
        ' of being filled in place.
        Dim Sublinea As New ProtoComandaDetalle.ProtoSubLineaComandaDetalle With {.Unidades = "1", .Descripcion = "Sin hielo", .SubSubLineas = New List(Of ProtoComandaDetalle.ProtoSubLineaComandaDetalle)}
        Dim Linea As New ProtoComandaDetalle.ProtoLineaComandaDetalle With {.Unidades = "2", .Descripcion = "Gin tonic", .Estado = ProtoComandaDetalle.enumEstadosComandaMonitorCocina.Pasada, .HoraAlta = "21:05", .MinutosDesdeAltaHastaPasado = 12, .SubLineas = New List(Of ProtoComandaDetalle.ProtoSubLineaComandaDetalle) From {Sublinea}}
        Dim Nivel As New ProtoComandaDetalle.ProtoNivelDetalleComanda With {.Nivel = 2, .Descripcion = "Segundos", .Estado = ProtoComandaDetalle.enumEstadosComandaMonitorCocina.Indeterminado, .Lineas = New List(Of ProtoComandaDetalle.ProtoLineaComandaDetalle) From {Linea}}
        Dim Monitor As New ProtoComandaDetalle.ProtoMonitorCocinaComandaDetalle With {.Descripcion = "Barra", .HoraAlta = "21:00", .HoraModificacion = "21:17", .Niveles = New List(Of ProtoComandaDetalle.ProtoNivelDetalleComanda) From {Nivel}}
        Dim Detalle As New ProtoComandaDetalle With {.MostrarEstadoCocina = True, .NumComandaCocina = 345, .NombreEmpleadoApertura = "Ana", .Comensales = 4, .SuTurno = "3", .MonitoresCocina = New List(Of ProtoComandaDetalle.ProtoMonitorCocinaComandaDetalle) From {Monitor}}

        Dim Leido = IdaYVuelta(Detalle)

        Dim NivelLeido = Assert.Single(Assert.Single(Leido.MonitoresCocina).Niveles)
        ' The level and its line carry different states, Indeterminado and Pasada, so a read that
        ' confused the two nesting levels would fail.
        Assert.Equal(ProtoComandaDetalle.enumEstadosComandaMonitorCocina.Indeterminado, NivelLeido.Estado)
        Dim LineaLeida = Assert.Single(NivelLeido.Lineas)
        Assert.Equal(ProtoComandaDetalle.enumEstadosComandaMonitorCocina.Pasada, LineaLeida.Estado)
        Assert.Equal(12, LineaLeida.MinutosDesdeAltaHastaPasado)
        Assert.Equal("Sin hielo", Assert.Single(LineaLeida.SubLineas).Descripcion)
        Assert.Equal(345, Leido.NumComandaCocina)
    End Sub

    ''' <summary>
    ''' Covers the payment gateway on the handheld: a list of gateway activation records and a sale
    ''' request whose amounts are whole cents.
    ''' </summary>
    <Fact>
    Public Sub LaPasarelaEnAndroidRecibeSuActivacionYLaVentaEnCentimos()
        Dim Produccion As New ProtoInfoActivacionPasarelaEnAndroid With {.Tipo = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.Vivawallet, .ApiKey = "k", .ApiSecret = "s", .SourceId = "src", .CadError = ""}
        ' IsStaging is set, to False, only on this record. Produccion leaves it unset, and the
        ' assertions below tell the two cases apart.
        Dim Pruebas As New ProtoInfoActivacionPasarelaEnAndroid With {.Tipo = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.Honei, .ApiKey = "", .ApiSecret = "", .SourceId = "", .CadError = "", .IsStaging = False}
        Dim Lista As New ProtoListaInitPasarelas()
        Lista.Lineas = New List(Of ProtoInfoActivacionPasarelaEnAndroid) From {Produccion, Pruebas}
        ' The amounts are in cents: 2550 for the document plus 200 tip gives the 2750 transaction
        ' total, with no commission. The document reference is the empty GUID as text.
        Dim Venta As New ProtoGetTransaccionVentaPasarelaEnAndroid With {.Tipo = ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.Vivawallet, .ClientId = "c", .ClientSecret = "s", .MerchantKey = "m", .SourceId = "src", .CadError = "", .ReferenciaGuidDoc = Guid.Empty.ToString(), .ImporteDocCentimos = 2550, .ImportePropinaCentimos = 200, .ImporteTotalTransaccionCentimos = 2750, .ComisionISVCentimos = 0, .ReferenciaDescripcion = "Mesa 12", .PreguntarImpresionComencio = True, .PreguntarImpresionCliente = False}

        ' Each message gets its own round trip through a separate stream.
        Dim ListaLeida = IdaYVuelta(Lista)
        Dim VentaLeida = IdaYVuelta(Venta)

        ' Staging is optional: left unset it stays unset, set to False it arrives as False.
        Assert.Null(ListaLeida.Lineas(0).IsStaging)
        Assert.Equal(False, ListaLeida.Lineas(1).IsStaging)
        Assert.Equal(ProtoInfoActivacionPasarelaEnAndroid.enumTipoPasarelaEnAndroid.Honei, ListaLeida.Lineas(1).Tipo)
        Assert.Equal(2750, VentaLeida.ImporteTotalTransaccionCentimos)
        Assert.True(VentaLeida.PreguntarImpresionComencio)
    End Sub

    ''' <summary>
    ''' The generic selection list carries Decimal ids, so both fractional and large values must
    ''' survive the round trip.
    ''' </summary>
    <Fact>
    Public Sub UnaListaGenericaDelHandyConservaLosIdsDecimales()
        Dim Lista As New ProtoListaGenerica With {.Titulo = "Empleados", .Cancelable = True, .Multiseleccion = False, .Lineas = New List(Of ProtoListaGenerica.ProtoLineaGenerica)}
        Lista.Lineas.Add(New ProtoListaGenerica.ProtoLineaGenerica With {.Id = 12.5D, .Descripcion = "Ana"})
        ' 1000000000001 exceeds Int32 range and 12.5 has a fraction. The assertion at 245 compares
        ' both, in order, with what was sent.
        Lista.Lineas.Add(New ProtoListaGenerica.ProtoLineaGenerica With {.Id = 1000000000001D, .Descripcion = "Luis"})

        Dim Leida = IdaYVuelta(Lista)

        Assert.Equal("Empleados", Leida.Titulo)
        Assert.True(Leida.Cancelable)
        Assert.Equal({12.5D, 1000000000001D}, Leida.Lineas.Select(Function(l) l.Id).ToArray())
    End Sub

End Class
