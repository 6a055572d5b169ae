Imports DominioCustomerAndFood.Almacenamiento.Entidades.App
Imports DominioCustomerAndFood.Almacenamiento.Entidades.Carta
Imports DominioCustomerAndFood.Almacenamiento.Estructuras
Imports DominioCustomerAndFood.Utilidades
Imports DominioCustomerAndFood_TPV
Imports Xunit

' DominioCustomerAndFoodTPV (DominioCustomerAndFoodTPV): the point of sale's menu, start, connection and translation
' data, converted by its factories into the cloud structures that ClienteConexion hands to the
' API client (which is not called here), and packed by PaqueteriaTPV.
Public Class DominioTests

    ' A department "Bebidas" with a sub-department "Cervezas" holding a beer with an allergen,
    ' a supplement profile, a comment group and a portion; "Bebidas" also holds a set menu
    ' whose one group holds a dish.
    Private Shared Function DameCartaTpv() As EstructuraConfiguracionCarta_VB
        ' Each call builds a fresh tree, so a test that changes it (as the empty-menus test does)
        ' leaves the others untouched. The codes link the pieces. Article 12 points at
        ' sub-department 2. Article 20 points at department 1 and carries Menu 5, which matches
        ' the menu entry whose string codes are "5" and "20". Supplement profile 7 matches the
        ' "Tapas" group. Comment profile 3 matches the group whose CodigoGrupo is 3.
        Return New EstructuraConfiguracionCarta_VB With {
            .CodigoPerfilArticulos = 4,
            .RecargoSalon = 10D,
            .Departamentos = New List(Of DatosDepartamento) From {
                New DatosDepartamento With {.Codigo = 1D, .Nombre = "Bebidas",
                    .SubDepartamentos = New List(Of DatosDepartamento) From {New DatosDepartamento With {.Codigo = 2D, .Nombre = "Cervezas"}}}},
            .Articulos = New List(Of DatosArticulo) From {
                New DatosArticulo With {.Codigo = 12D, .Codigo_Departamento = 2D, .Nombre = "Caña", .Precio = 2.5D,
                    .Alergenos = New List(Of DatosAlergeno) From {New DatosAlergeno With {.Codigo = 1D, .Nombre = "Gluten"}},
                    .CodigosPerfilesSuplementos = New List(Of Decimal) From {7D},
                    .CodigoPerfilComentarios = 3D,
                    .Proporciones = New List(Of DatosArticulo_Proporcion) From {
                        New DatosArticulo_Proporcion With {.CodigoArticulo = 12D, .CodigoProporcion = 3D, .Descripcion = "Jarra", .Precio = 4.0}}},
                New DatosArticulo With {.Codigo = 20D, .Codigo_Departamento = 1D, .Nombre = "Menú del día", .Precio = 12D, .Menu = 5D,
                    .Alergenos = New List(Of DatosAlergeno)}},
            .Suplementos = New List(Of DatosAgrupacionSuplementos) From {
                New DatosAgrupacionSuplementos With {.Codigo = 7D, .Nombre = "Tapas",
                    .Suplementos = New List(Of DatosSuplemento) From {
                        New DatosSuplemento With {.Codigo = 1D, .CodigoArticulo = 8001D, .Nombre = "Olivas", .Precio = 1.0, .Alergenos = New List(Of DatosAlergeno)}}}},
            .Comentarios = New List(Of DatosAgrupacionComentarios) From {
                New DatosAgrupacionComentarios With {.CodigoPerfil = 1D, .CodigoGrupo = 3D, .Nombre = "Temperatura",
                    .Comentarios = New List(Of DatosComentario) From {New DatosComentario With {.Codigo = 1D, .Nombre = "Muy fría"}}}},
            .Menus = New List(Of DatosMenu) From {
                New DatosMenu With {.Codigo = "5", .CodigoArticulo = "20",
                    .Grupos = New List(Of DatosGrupoMenu) From {New DatosGrupoMenu With {.Codigo = 1D, .Nombre = "Primeros", .Platos = New List(Of DatosPlatoMenu) From {
                        New DatosPlatoMenu With {.Codigo = 1D, .CodigoArticulo = 31D, .Nombre = "Ensalada", .Suplemento = 1.5,
                            .Alergenos = New List(Of DatosAlergeno) From {New DatosAlergeno With {.Codigo = 4D, .Nombre = "Huevo"}}}}}}}}
        }
    End Function

    <Fact>
    Public Sub LaCartaDelTpvSeConvierteEnElArbolDeLaNube()
        ' The factory returns both the node tree (DatosConfiguracionCarta) and the search data
        ' (DatosConfiguracionBuscador), which the final assertion checks.
        Dim Carta = New FactoryDatosCarta_VB().FromEstructuraConfiguracionCarta_TPV(DameCartaTpv())

        Assert.Equal(4, Carta.DatosConfiguracionCarta.CodigoPerfilArticulos)
        Assert.Equal(10.0, Carta.DatosConfiguracionCarta.RecargoSalon)
        ' Sub-departments nest under their parent, so "Bebidas" is the only root node.
        Dim Raiz = Assert.Single(Carta.DatosConfiguracionCarta.DatosNodos)
        Assert.Equal("Bebidas", Assert.IsType(Of DatosConfiguracionDepartamento)(Raiz.Entidad).Nombre)
        ' The sub-department comes before the department's own articles.
        Assert.Equal(2, Raiz.Subnodos.Count)
        Dim Cervezas = Raiz.Subnodos(0)
        ' The decimal department code 2D comes out as the string "2".
        Assert.Equal("2", Assert.IsType(Of DatosConfiguracionDepartamento)(Cervezas.Entidad).Codigo)
        ' Article 20 carries Menu 5, so it appears as a menu node rather than as an article. Its
        ' string codes "5" and "20" come out as the numbers 5 and 20L.
        Dim Menu = Assert.IsType(Of DatosConfiguracionMenu)(Raiz.Subnodos(1).Entidad)
        Assert.Equal(5, Menu.Codigo)
        Assert.Equal(20L, Menu.CodigoArticulo)
        ' The menu's group keeps its name and its dish.
        Dim Primeros = Assert.Single(Menu.Grupos)
        Assert.Equal(1D, Primeros.Codigo)
        Assert.Equal("Primeros", Primeros.Nombre)
        Dim Ensalada = Assert.Single(Primeros.Platos)
        Assert.Equal(31D, Ensalada.CodigoArticulo)
        Assert.Equal("Ensalada", Ensalada.Nombre)
        Assert.Equal(1.5, Ensalada.Suplemento)
        Assert.Equal("Huevo", Assert.Single(Ensalada.Alergenos).Nombre)

        ' The beer lands under "Cervezas" because its Codigo_Departamento is 2, not under the root
        ' department.
        Dim Cana = Assert.IsType(Of DatosConfiguracionArticulo)(Assert.Single(Cervezas.Subnodos).Entidad)
        Assert.Equal(12L, Cana.Codigo)
        Assert.Equal(2.5, Cana.Precio)
        ' The gluten allergen carries over although the point-of-sale data gives it no icon.
        Assert.Equal("", Assert.Single(Cana.Alergenos).Icono)
        ' Profile code 7 in CodigosPerfilesSuplementos pulls in the whole "Tapas" group. The
        ' group's code becomes "7" and its supplement's article code 8001D becomes a Long.
        Dim Tapas = Assert.Single(Cana.PerfilAgrupacionesSuplementos.Suplementos)
        Assert.Equal("7", Tapas.Codigo)
        Assert.Equal(8001L, Assert.Single(Tapas.Suplementos).CodigoArticulo)
        ' The comment group is found through CodigoPerfilComentarios 3 matching CodigoGrupo 3; its
        ' CodigoPerfil of 1 plays no part here.
        Dim Temperatura = Assert.Single(Cana.PerfilAgrupacionesComentarios.Comentarios)
        Assert.Equal("Muy fría", Assert.Single(Temperatura.Comentarios).Nombre)
        Dim Jarra = Assert.Single(Cana.Proporciones)
        ' A portion's code joins the article code and the portion code with an underscore, so 12
        ' and 3 give "12_3".
        Assert.Equal("12_3", Jarra.Codigo)
        Assert.Equal(4.0, Jarra.Precio)

        ' Only the article's Gluten (code 1) is expected as a search filter; Huevo (code 4), on
        ' the menu dish, is not.
        Assert.Equal(1D, Assert.Single(Carta.DatosConfiguracionBuscador.DatosFiltroAlergenos).Codigo)
    End Sub

    <Fact>
    Public Sub UnMenuQueNoEstaEnLaListaDejaFueraSuArticulo()
        Dim CartaTpv = DameCartaTpv()
        ' Article 20 still says Menu 5, but no menu entry matches it now.
        CartaTpv.Menus = New List(Of DatosMenu)

        Dim Carta = New FactoryDatosCarta_VB().FromEstructuraConfiguracionCarta_TPV(CartaTpv)

        Dim Raiz = Assert.Single(Carta.DatosConfiguracionCarta.DatosNodos)
        ' The single subnode is the sub-department, so the unmatched article is not emitted even
        ' as a plain article.
        Assert.IsType(Of DatosConfiguracionDepartamento)(Assert.Single(Raiz.Subnodos).Entidad)
    End Sub

    <Fact>
    Public Sub LaCartaEmpaquetadaSeLeeIgual()
        Dim Carta = New FactoryDatosCarta_VB().FromEstructuraConfiguracionCarta_TPV(DameCartaTpv())
        Dim Paqueteria = PaqueteriaTPV.NewPaqueteriaRestApi()

        ' The packed string does not contain "Caña", so the packing does not store text as plain
        ' characters.
        Dim Paquete = Paqueteria.EmpaquetarToString(Carta)
        ' The package is read back as the cloud type EstructuraConfiguracionCarta, not as the
        ' point-of-sale structure.
        Dim Vuelta = Paqueteria.DesempaquetarFromString(Of EstructuraConfiguracionCarta)(Paquete)

        Assert.DoesNotContain("Caña", Paquete)
        Dim Raiz = Assert.Single(Vuelta.DatosConfiguracionCarta.DatosNodos)
        ' Node order and the menu code survive the round trip; the article's name and portion code
        ' are checked after it.
        Assert.Equal(5, Assert.IsType(Of DatosConfiguracionMenu)(Raiz.Subnodos(1).Entidad).Codigo)
        Dim Cana = Assert.IsType(Of DatosConfiguracionArticulo)(Assert.Single(Raiz.Subnodos(0).Subnodos).Entidad)
        Assert.Equal("Caña", Cana.Nombre)
        Assert.Equal("12_3", Assert.Single(Cana.Proporciones).Codigo)
    End Sub

    <Fact>
    Public Sub LosDatosDeArranqueVanALaNubeYVuelven()
        Dim Factory As New FactoryDatosArranqueApp_VB
        Dim Tpv As New EstructuraConfiguracionArranqueApp_VB With {
            .Idiomas = New List(Of DatosIdiomas) From {New DatosIdiomas With {.Codigo = 1, .Nombre = "Castellano"}, New DatosIdiomas With {.Codigo = 2, .Nombre = "Català"}},
            .TipoAplicacion = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.GestionComanda,
            .MostrarBotonLlamarAlCamarero = True,
            .DatosConfiguracionComanda = New DatosConfiguracionComanda_VB With {.OrderEndType = BrabeRo.WebLink_Comandos_InOut.EnumOrderEndType.Take_away, .PermitirPagarPorPartes = True},
            .FechaCierreTemporalDelServicio = New Date(2024, 5, 1, 20, 0, 0, DateTimeKind.Utc),
            .Establecimiento = New DatosEstablecimiento With {.Nombre = "Bar Centro", .Nif = "1111111H", .Url_WebEstablecimiento = New Uri("https://bar.example/"), .UrlFoto_Portada = "portada.jpg", .RadioPermitidoEnMetros = 50},
            .Pasarela = New DatosPasarelaPago With {.IdFormaDePagoRENVEREL = 4, .TipoPasarela = BrabeRo.WebLink_Comandos_InOut.EnumPaymentGatewayType.RedSys}
        }

        Dim Nube = Factory.FromEstructuraConfiguracionArranqueApp_VB(Tpv)

        ' Integer language codes become GUIDs through GuidUtils.Int2Guid, so the second language
        ' (code 2) holds Int2Guid(2) as a string.
        Assert.Equal(GuidUtils.Int2Guid(2).ToString(), Nube.Idiomas.Lista(1).Codigo)
        Assert.Equal(EnumTipoAplicacion.GestionComanda, Nube.Aplicacion.TipoAplicacion)
        Assert.True(Nube.Comanda.PermitirPagarPorPartes)
        ' UrlFoto_Portada is copied into the differently named Url_FotoPortada.
        Assert.Equal("portada.jpg", Nube.Establecimiento.Url_FotoPortada)
        ' IdFormaDePagoRENVEREL 4 is stored in IdFormaDePagoBDP as 4L.
        Assert.Equal(4L, Nube.PasarelaPago.IdFormaDePagoBDP)

        ' The reverse conversion turns the GUIDs back into the integers 1 and 2.
        Dim Vuelta = Factory.EstructuraConfiguracionArranqueApp(Nube)

        Assert.Equal({1, 2}, Vuelta.Idiomas.Select(Function(Idioma) Idioma.Codigo).ToArray())
        Assert.Equal(EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.GestionComanda, Vuelta.TipoAplicacion)
        Assert.True(Vuelta.MostrarBotonLlamarAlCamarero)
        Assert.Equal(BrabeRo.WebLink_Comandos_InOut.EnumOrderEndType.Take_away, Vuelta.DatosConfiguracionComanda.OrderEndType)
        ' The closing time must come back equal, kind and all.
        Assert.Equal(Tpv.FechaCierreTemporalDelServicio, Vuelta.FechaCierreTemporalDelServicio)
        Assert.Equal("Bar Centro", Vuelta.Establecimiento.Nombre)
        Assert.Equal(New Uri("https://bar.example/"), Vuelta.Establecimiento.Url_WebEstablecimiento)
        Assert.Equal(4L, Vuelta.Pasarela.IdFormaDePagoRENVEREL)
        Assert.Equal(BrabeRo.WebLink_Comandos_InOut.EnumPaymentGatewayType.RedSys, Vuelta.Pasarela.TipoPasarela)
    End Sub

    <Fact>
    Public Sub SinIdiomasLosDatosDeArranqueSonLosDeOmision()
        Dim Tpv As New EstructuraConfiguracionArranqueApp_VB With {
            .Idiomas = New List(Of DatosIdiomas),
            .TipoAplicacion = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.CustomerAndFood,
            .Establecimiento = New DatosEstablecimiento With {.Nombre = "Bar Centro"}
        }

        ' With no languages the factory ignores the supplied data.
        Dim Nube = New FactoryDatosArranqueApp_VB().FromEstructuraConfiguracionArranqueApp_VB(Tpv)

        ' CustomerAndFood was given, yet the test expects SoloCarta and a null establishment name.
        Assert.Equal(EnumTipoAplicacion.SoloCarta, Nube.Aplicacion.TipoAplicacion)
        Assert.Null(Nube.Establecimiento.Nombre)
        ' The reverse conversion of Nothing gives Nothing rather than throwing.
        Assert.Null(New FactoryDatosArranqueApp_VB().EstructuraConfiguracionArranqueApp(Nothing))
    End Sub

    <Fact>
    Public Sub LaConexionConElEstablecimientoPasaALaNube()
        ' Every connection field, credentials included, is copied one to one into Nube.Conexion.
        Dim Nube = New FactoryDatosConexionEstablecimiento_VB().FromEstructuraConfiguracionConexionEstablecimiento_VB(
            New EstructuraConfiguracionConexionEstablecimiento_VB With {
                .DatosConexion = New DatosConexionEstablecimiento With {.IpDns = "127.0.0.1", .Puerto = 5555, .Usuario = "caja", .Password = "1234", .EmpleadoID = 3, .CodigoTerminal = 2}})

        Assert.Equal("127.0.0.1", Nube.Conexion.IpDns)
        Assert.Equal(5555, Nube.Conexion.Puerto)
        Assert.Equal("caja", Nube.Conexion.Usuario)
        Assert.Equal("1234", Nube.Conexion.Password)
        Assert.Equal(3, Nube.Conexion.EmpleadoID)
        Assert.Equal(2, Nube.Conexion.CodigoTerminal)
    End Sub

    <Fact>
    Public Sub LasTraduccionesPasanALaNube()
        Dim Codigo = Guid.NewGuid()
        Dim Nube = New FactoryDatosTraducciones_VB().FromEstructuraConfiguracionTraducciones_VB(
            New EstructuraConfiguracionTraducciones_VB With {
                .Traducciones = New List(Of DatosTraduccion) From {
                    New DatosTraduccion With {.Codigo = Codigo, .CodigoTraduccion = "17", .CodigoIdioma = GuidUtils.Int2Guid(2).ToString(), .Traduccion = "Carta"}}})

        Dim Traduccion = Assert.Single(Nube.DatosConfiguracionTraducciones.Traducciones)
        ' The translation's GUID code arrives as its string form.
        Assert.Equal(Codigo.ToString(), Traduccion.Codigo)
        Assert.Equal("17", Traduccion.CodigoTraduccion)
        ' The language code stays a GUID string, and Guid2Int recovers the 2 it was built from.
        Assert.Equal(2, GuidUtils.Guid2Int(Traduccion.CodigoIdioma))
        Assert.Equal("Carta", Traduccion.Traduccion)
    End Sub

End Class
