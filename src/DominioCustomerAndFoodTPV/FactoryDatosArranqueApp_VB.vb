' Converts startup configuration between EstructuraConfiguracionArranqueApp_VB and
' EstructuraConfiguracionArranqueApp, in both directions, copying it section by section. Integer
' language codes become Guid strings through GuidUtils on the way out, and are parsed back into
' integers on the way in. The two application-type enums are matched member by member in Select
' Case blocks rather than cast, so their numeric values need not line up. The methods share no
' state and each call builds a new result object. The nested Test class returns a fixed sample of
' the EstructuraConfiguracionArranqueApp side.
Imports BrabeRo
Imports DominioCustomerAndFood.Almacenamiento.Entidades.App
Imports DominioCustomerAndFood.Almacenamiento.Entidades.Establecimiento
Imports DominioCustomerAndFood.Almacenamiento.Entidades.Idiomas
Imports DominioCustomerAndFood.Almacenamiento.Entidades.PasarelaDePago
Imports DominioCustomerAndFood.Almacenamiento.Entidades.Pedidos
Imports DominioCustomerAndFood.Almacenamiento.Estructuras
Imports DominioCustomerAndFood.Utilidades

Public Class FactoryDatosArranqueApp_VB
    ''' <summary>
    ''' With no languages (Nothing or empty), the method returns a freshly constructed default
    ''' object and ignores every other field of datosTpv. Otherwise it writes into
    ''' configurador.Idiomas, Aplicacion, Comanda and ControlInicio without creating them, so it
    ''' relies on the constructor to have done so. DatosConfiguracionComanda, Establecimiento and
    ''' Pasarela on datosTpv must be non-Nothing here.
    ''' </summary>
    Friend Function FromEstructuraConfiguracionArranqueApp_VB(datosTpv As EstructuraConfiguracionArranqueApp_VB) As EstructuraConfiguracionArranqueApp
        If datosTpv.Idiomas Is Nothing OrElse Not (datosTpv.Idiomas.Any()) Then
            Return New EstructuraConfiguracionArranqueApp
        Else

            Dim configurador = New EstructuraConfiguracionArranqueApp
            ' Each integer code becomes a Guid string, for example Int2Guid(1).ToString(). The
            ' reverse method parses this string with New Guid, so it has to stay in Guid format.
            ' ToList runs the projection once, at this point.
            configurador.Idiomas.Lista = datosTpv.Idiomas.Select(Function(idioma) New DatosConfiguracionIdioma With {
                                                                 .Codigo = GuidUtils.Int2Guid(idioma.Codigo).ToString(),
                                                                 .Nombre = idioma.Nombre,
                                                                 .Ruta_Grafico = idioma.Ruta_Grafico}).ToList
            configurador.Idiomas.MostrarDescripcionIdiomas = datosTpv.MostrarDescripcionIdiomas
            ' Members are matched by name: SoloCarta (0) maps to EnumTipoAplicacion.SoloCarta,
            ' whatever number that member has. A value outside these five cases leaves
            ' TipoAplicacion as the constructor set it.
            Select Case datosTpv.TipoAplicacion
                Case EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.CustomerAndFood
                    configurador.Aplicacion.TipoAplicacion = EnumTipoAplicacion.CustomerAndFood
                Case EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.SoloCobroComandas
                    configurador.Aplicacion.TipoAplicacion = EnumTipoAplicacion.SoloCobroComandas
                Case EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.SoloCarta
                    configurador.Aplicacion.TipoAplicacion = EnumTipoAplicacion.SoloCarta
                Case EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.SoloCartaMasPagos
                    configurador.Aplicacion.TipoAplicacion = EnumTipoAplicacion.SoloCartaMasPagos
                Case EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.GestionComanda
                    configurador.Aplicacion.TipoAplicacion = EnumTipoAplicacion.GestionComanda
            End Select


            With configurador.Aplicacion
                .ModoTestActivado = datosTpv.ModoTestActivado
                .MostrarBotonLlamarAlCamarero = datosTpv.MostrarBotonLlamarAlCamarero
            End With

            ' Four order options are copied here, but the reverse method copies only three.
            ' PermitirEnviarFacturasAlConsumidor therefore comes back at its default after a round
            ' trip.
            With configurador.Comanda
                .OrderEndType = datosTpv.DatosConfiguracionComanda.OrderEndType
                .PermitirPedirPagarPorSeparado = datosTpv.DatosConfiguracionComanda.PermitirPedirPagarPorSeparado
                .PermitirPagarPorPartes = datosTpv.DatosConfiguracionComanda.PermitirPagarPorPartes
                .PermitirEnviarFacturasAlConsumidor = datosTpv.DatosConfiguracionComanda.PermitirEnviarFacturasAlConsumidor
            End With
            ' The temporary closing date becomes the date until which new orders are blocked. It
            ' is copied as given, so the _PorDefecto value passes through unchanged.
            With configurador.ControlInicio
                .FechaImpedirNuevasComandasHasta = datosTpv.FechaCierreTemporalDelServicio
                .ModoSoloCartaSiImpedirNuevasComandas = datosTpv.ModoSoloCartaSiImpedirNuevasComandas
            End With

            ' A new establishment object replaces whatever the constructor created. The photo URL
            ' changes name between the two types (UrlFoto_Portada to Url_FotoPortada).
            configurador.Establecimiento = New DatosConfiguracionEstablecimiento With {
                .Nombre = datosTpv.Establecimiento.Nombre,
                .RazonSocial = datosTpv.Establecimiento.RazonSocial,
                .Direccion = datosTpv.Establecimiento.Direccion,
                .Nif = datosTpv.Establecimiento.Nif,
                .TelefonoContacto = datosTpv.Establecimiento.TelefonoContacto,
                .EmailContacto = datosTpv.Establecimiento.EmailContacto,
                .Url_WebEstablecimiento = datosTpv.Establecimiento.Url_WebEstablecimiento,
                .Url_CondicionesCompra = datosTpv.Establecimiento.Url_CondicionesCompra,
                .Latitud = datosTpv.Establecimiento.Latitud,
                .Longitud = datosTpv.Establecimiento.Longitud,
                .RadioPermitidoEnMetros = datosTpv.Establecimiento.RadioPermitidoEnMetros,
                .Url_FotoPortada = datosTpv.Establecimiento.UrlFoto_Portada
            }

            ' Only the payment-method id and the gateway type are carried over. The id field
            ' changes name between the two types.
            configurador.PasarelaPago = New DatosConfiguracionPasarelaPago With {
                .IdFormaDePagoBDP = datosTpv.Pasarela.IdFormaDePagoRENVEREL,
                .TipoPasarela = datosTpv.Pasarela.TipoPasarela
            }
            Return configurador

        End If
    End Function

    ''' <summary>
    ''' Nothing in gives Nothing out. The retorno object created above is then discarded. Comanda,
    ''' Idiomas (with Lista), Aplicacion, ControlInicio, Establecimiento and PasarelaPago on
    ''' datosNube must all be non-Nothing.
    ''' </summary>
    Friend Function EstructuraConfiguracionArranqueApp(datosNube As EstructuraConfiguracionArranqueApp) As EstructuraConfiguracionArranqueApp_VB
        Dim retorno As New EstructuraConfiguracionArranqueApp_VB
        ' This local is zero-initialised, so it starts as SoloCarta. An unmatched cloud type
        ' therefore ends up as SoloCarta rather than failing.
        Dim tipoAplicacionEnumTpv As EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF

        If datosNube Is Nothing Then
            Return Nothing
        Else
            Select Case datosNube.Aplicacion.TipoAplicacion
                Case EnumTipoAplicacion.CustomerAndFood
                    tipoAplicacionEnumTpv = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.CustomerAndFood
                Case EnumTipoAplicacion.SoloCobroComandas
                    tipoAplicacionEnumTpv = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.SoloCobroComandas
                Case EnumTipoAplicacion.SoloCarta
                    tipoAplicacionEnumTpv = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.SoloCarta
                Case EnumTipoAplicacion.SoloCartaMasPagos
                    tipoAplicacionEnumTpv = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.SoloCartaMasPagos
                Case EnumTipoAplicacion.GestionComanda
                    tipoAplicacionEnumTpv = EstructuraConfiguracionArranqueApp_VB.EnumTipoAplicacionCAF.GestionComanda
            End Select
            With retorno
                .DatosConfiguracionComanda = New DatosConfiguracionComanda_VB With {
                    .OrderEndType = datosNube.Comanda.OrderEndType,
                    .PermitirPagarPorPartes = datosNube.Comanda.PermitirPagarPorPartes,
                    .PermitirPedirPagarPorSeparado = datosNube.Comanda.PermitirPedirPagarPorSeparado
                }
                ' The result is a deferred LINQ query, not a list. Codes are converted, and Lista
                ' is read, only when Idiomas is enumerated, and again on each enumeration. New
                ' Guid throws on a malformed code at that later point, not here.
                .Idiomas = datosNube.Idiomas.Lista.Select(Function(idiomaNube) New DatosIdiomas With {
                                                              .Codigo = GuidUtils.Guid2Int(New Guid(idiomaNube.Codigo)),
                                                              .Nombre = idiomaNube.Nombre,
                                                              .Ruta_Grafico = idiomaNube.Ruta_Grafico
                                                          })
                .MostrarDescripcionIdiomas = datosNube.Idiomas.MostrarDescripcionIdiomas
                .ModoTestActivado = datosNube.Aplicacion.ModoTestActivado
                .MostrarBotonLlamarAlCamarero = datosNube.Aplicacion.MostrarBotonLlamarAlCamarero
                .TipoAplicacion = tipoAplicacionEnumTpv
                ' This is the inverse of the ControlInicio mapping above.
                .FechaCierreTemporalDelServicio = datosNube.ControlInicio.FechaImpedirNuevasComandasHasta
                .ModoSoloCartaSiImpedirNuevasComandas = datosNube.ControlInicio.ModoSoloCartaSiImpedirNuevasComandas
                ' Only the fields listed here are copied; any other properties of
                ' DatosEstablecimiento stay at their defaults.
                .Establecimiento = New DatosEstablecimiento With {
                    .Direccion = datosNube.Establecimiento.Direccion,
                    .Latitud = datosNube.Establecimiento.Latitud,
                    .Longitud = datosNube.Establecimiento.Longitud,
                    .Nif = datosNube.Establecimiento.Nif,
                    .TelefonoContacto = datosNube.Establecimiento.TelefonoContacto,
                    .EmailContacto = datosNube.Establecimiento.EmailContacto,
                    .Nombre = datosNube.Establecimiento.Nombre,
                    .RadioPermitidoEnMetros = datosNube.Establecimiento.RadioPermitidoEnMetros,
                    .RazonSocial = datosNube.Establecimiento.RazonSocial,
                    .UrlFoto_Portada = datosNube.Establecimiento.Url_FotoPortada,
                    .Url_CondicionesCompra = datosNube.Establecimiento.Url_CondicionesCompra,
                    .Url_WebEstablecimiento = datosNube.Establecimiento.Url_WebEstablecimiento
                }
                ' This mirrors the gateway mapping in FromEstructuraConfiguracionArranqueApp_VB,
                ' with the id names swapped back.
                .Pasarela = New DatosPasarelaPago With {
                    .IdFormaDePagoRENVEREL = datosNube.PasarelaPago.IdFormaDePagoBDP,
                    .TipoPasarela = datosNube.PasarelaPago.TipoPasarela
                }
            End With
            Return retorno
        End If
    End Function

    ''' <summary>
    ''' Builds a fully populated sample in which every section that
    ''' FromEstructuraConfiguracionArranqueApp_VB writes and that the reverse method reads is set.
    ''' That makes it usable as input to EstructuraConfiguracionArranqueApp.
    ''' </summary>
    Public Class Test
        Public Shared Function DameEstructuraConfiguracionArranqueAppTest() As EstructuraConfiguracionArranqueApp
            Dim retorno As New EstructuraConfiguracionArranqueApp
            retorno.Aplicacion = New DatosConfiguracionApp With {
                .TipoAplicacion = EnumTipoAplicacion.SoloCobroComandas
            }

            ' The two languages use codes 1 and 2, run through Int2Guid the same way
            ' FromEstructuraConfiguracionArranqueApp_VB encodes them. After the reverse conversion
            ' they come back as whatever Guid2Int yields for those Guids.
            retorno.Idiomas = New DatosConfiguracionIdiomas With {
                .Lista = New List(Of DatosConfiguracionIdioma) From {
                    New DatosConfiguracionIdioma With {
                        .Codigo = GuidUtils.Int2Guid(1).ToString(),
                        .Nombre = "Castellano",
                        .Ruta_Grafico = ""
                    },
                    New DatosConfiguracionIdioma With {
                        .Codigo = GuidUtils.Int2Guid(2).ToString(),
                        .Nombre = "Català",
                        .Ruta_Grafico = ""
                    }
                }
            }

            ' PermitirEnviarFacturasAlConsumidor is not set, so it keeps its default.
            retorno.Comanda = New DatosConfiguracionComanda With {
                .OrderEndType = BrabeRo.WebLink_Comandos_InOut.EnumOrderEndType.Externo,
                .PermitirPedirPagarPorSeparado = True,
                .PermitirPagarPorPartes = True
                }

            retorno.PasarelaPago = New DatosConfiguracionPasarelaPago With {
                .IdFormaDePagoBDP = 1,
                .TipoPasarela = WebLink_Comandos_InOut.EnumPaymentGatewayType.PayPal
            }

            ' The blocking date is fixed, and ModoSoloCartaSiImpedirNuevasComandas is False.
            retorno.ControlInicio = New DatosControlInicioAplicacion With {
                .FechaImpedirNuevasComandasHasta = #2020-1-1#,
                .ModoSoloCartaSiImpedirNuevasComandas = False
            }

            ' Coordinates are zero, the allowed radius is 10 metres, and all three URLs are
            ' Nothing. Code reading them must handle Nothing.
            retorno.Establecimiento = New DatosConfiguracionEstablecimiento With {
                .Direccion = "c\ calle, nº1",
                .Latitud = 0,
                .Longitud = 0,
                .Nif = "1111111H",
                .Nombre = "Establecimiento demo RENVEREL",
                .RadioPermitidoEnMetros = 10,
                .RazonSocial = "RENVEREL empre S.A.",
                .Url_CondicionesCompra = Nothing,
                .Url_FotoPortada = Nothing,
                .Url_WebEstablecimiento = Nothing
            }
            Return retorno
        End Function


    End Class

End Class
