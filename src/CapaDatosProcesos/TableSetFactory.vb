''' <summary>
''' This class holds the table set builder and the fixed list of document list names. Both are
''' Shared, so no instance is needed.
''' </summary>
Public Class TableSetFactory


    ''' <summary>
    ''' Builds a fresh ConjuntoTablas on every call and re-reads every AppConfiguration flag and
    ''' Traduc caption each time, so the result follows the configuration and language in force at
    ''' the moment of the call. With includeSalesTables left at its default of False, the rows from
    ''' ParametrosV through FacturasSustitutivas_Lineas are skipped, along with the first vli call.
    ''' Everything from Agencias_Transporte onward is added either way.
    ''' </summary>
    Public Shared Function BuildTableSet(Optional includeSalesTables As Boolean = False) As CapaUtil.ConjuntoTablas
        ' A new instance is created on every call, so callers never share or add to one another's
        ' set.
        Dim tables As CapaUtil.ConjuntoTablas = New CapaUtil.ConjuntoTablas()


        ' These flags are computed once, before any Add, and reused by many rows. Changing a
        ' flag's rule here changes every row that passes it.
        Dim scheduledOrders As Boolean = False
        ' And does not short-circuit, so abnm is called even when abod is False. scheduledOrders
        ' needs both. For example, abod True with abnm False gives False, which drops the
        ' PedidosProgramadosVenta rows.
        If AppConfiguration.abod() And AppConfiguration.abnm() Then
            ' scheduledOrders changes only here, and only the two PedidosProgramadosVenta rows
            ' read it. Their fifth argument is therefore True exactly when abod and abnm are both
            ' True.
            scheduledOrders = True
        End If
        ' hospitality starts False and is only ever raised, so with abnz and abod both False every
        ' row passed hospitality gets False, including Comandas_Menus, the Salones group and
        ' Reservas_Cabecera.
        Dim hospitality As Boolean = False
        ' hospitality is True when either abnz or abod is True. Several rows further down are
        ' gated on abnz alone instead, so with abod True and abnz False those rows still get False
        ' while the hospitality rows get True.
        If AppConfiguration.abnz() Or AppConfiguration.abod() Then hospitality = True
        ' missingItemSound feeds only the Sonido_Articulo_Inexistente row near the end. Its False
        ' default is what that row gets when neither aboa nor abod is set.
        Dim missingItemSound As Boolean = False
        ' Or does not short-circuit, so abod is still read when aboa is already True. For example,
        ' aboa True with abod False gives True, and both False leaves the default False.
        If AppConfiguration.aboa() Or AppConfiguration.abod() Then missingItemSound = True

        ' packs starts False and is raised only by the test below. It is passed to
        ' Documentos_Packs, Comandas_Packs and the two DefinicionPacks rows.
        Dim packs As Boolean = False
        ' VB's Not binds tighter than And, so this reads as (Not aboe) And (Not
        ' IsPackageFeatureEnabled). packs is True only when both are False. For example, aboe
        ' False with the package feature off gives True, and aboe True with the package feature
        ' off gives False.
        If Not AppConfiguration.aboe() And Not AppConfiguration.IsPackageFeatureEnabled() Then packs = True


        ' Unlike the other locals, this one defaults to True and is cleared, so the row it gates
        ' is on unless a flag switches it off. It is read only by Anulaciones_Auxiliares, inside
        ' the sales block.
        Dim auxiliaryCancellations As Boolean = True
        ' This starts True and is cleared by either flag. OrElse short-circuits, so
        ' IsPackageFeatureEnabled is not called when aboa is already True. For example, aboa False
        ' with the package feature off leaves it True.
        If AppConfiguration.aboa() OrElse AppConfiguration.IsPackageFeatureEnabled() Then auxiliaryCancellations = False


        ' Comparing with = True gives the same result as testing includeSalesTables directly. The
        ' flags above are computed on both paths, so every row inside this block can use them.
        If includeSalesTables = True Then
            ' This is called with False before the first sales row is added, and it runs only on
            ' this branch. Moving it below the Add calls would hand vli a set that already holds
            ' the sales rows.
            AppSettings.vli(tables, False)

            ' ParametrosV passes its own table name as the caption instead of a Traduc lookup, and
            ' an empty fourth argument, unlike the "T,F" rows after it. RapportBD later in this
            ' block follows the same pattern.
            tables.Add(1, "ParametrosV", "ParametrosV", "", True, True, True)
            ' Anulaciones, AperturasCajon and Caja_Arqueo are level-1 rows passing "T,F" and True
            ' in the last three arguments, so none of them depends on any module flag.
            tables.Add(1, "Anulaciones", Traducs.Traducs.Traduc(10343), "T,F", True, True, True)
            tables.Add(1, "AperturasCajon", Traducs.Traducs.Traduc(10344), "T,F", True, True, True)
            ' Caja_Arqueo opens the only chain in the sales block that reaches level 4: two
            ' level-2 rows, then Caja_SubLineas at level 3 and Caja_DesgloseMoneda at level 4.
            tables.Add(1, "Caja_Arqueo", Traducs.Traducs.Traduc(10360), "T,F", True, True, True)
            ' The first argument is the level. Each row is listed directly after the row one level
            ' up that it belongs under, so a level-2 row follows its level-1 header and a level-3
            ' row follows a level-2 row. A new table placed between a header and its lines lands
            ' inside that group.
            tables.Add(2, "Caja_Lineas", Traducs.Traducs.Traduc(10362), "T,F", True, True, True)
            ' The caption is a literal Spanish string, so it stays the same whatever language
            ' Traduc is set to. The row is level 2, a sibling of Caja_Lineas under Caja_Arqueo.
            tables.Add(2, "Caja_LineasArqueo", "Líneas Arqueo", "T,F", True, True, True)
            ' In call order this level-3 row follows Caja_LineasArqueo, not Caja_Lineas, so under
            ' the level ordering it sits beneath Caja_LineasArqueo. Inserting another level-2 row
            ' between these two calls would change which parent it falls under.
            tables.Add(3, "Caja_SubLineas", Traducs.Traducs.Traduc(10363), "T,F", True, True, True)
            ' Level 4 directly follows the level-3 Caja_SubLineas, completing the chain 1, 2, 3, 4
            ' under Caja_Arqueo.
            tables.Add(4, "Caja_DesgloseMoneda", Traducs.Traducs.Traduc(10364), "T,F", True, True, True)
            ' The Documentos_ header and its lines pass "T,F,D" as the fourth argument, one letter
            ' more than the "T,F" used by the Caja_ rows.
            tables.Add(1, "Documentos_Cabecera", Traducs.Traducs.Traduc(10444), "T,F,D", True, True, True)
            tables.Add(2, "Documentos_Lineas", Traducs.Traducs.Traduc(10445), "T,F,D", True, True, True)
            ' This is the one Documentos_ row whose fourth argument is "SNDCxF" instead of
            ' "T,F,D".
            tables.Add(2, "Documentos_Pagos", "Líneas de pagos de venta", "SNDCxF", True, True, True)

            ' In this sales block, the module flag for Menus, Fastfood, Tratamientos and Packs
            ' goes in the sixth argument, with the fifth fixed at True. In the Comandas_ rows
            ' further down, the same flags go in the fifth argument.
            tables.Add(3, "Documentos_Menus", Traducs.Traducs.Traduc(10398), "T,F,D", True, hospitality, True)
            ' In call order these level-3 rows come after the level-2 Documentos_Pagos rather than
            ' Documentos_Lineas, so under the level ordering they fall below Documentos_Pagos. The
            ' Comandas_ level-3 rows likewise follow Comandas_Pagos.
            tables.Add(3, "Documentos_Fastfood", Traducs.Traducs.Traduc(10402), "T,F,D", True, hospitality, True)
            ' Documentos_Suplementos passes True in the sixth argument whatever the configuration,
            ' while its Menus and Fastfood neighbours depend on hospitality.
            tables.Add(3, "Documentos_Suplementos", Traducs.Traducs.Traduc(10399), "T,F,D", True, True, True)
            ' aboe is read here in a fresh call for this row, rather than through a precomputed
            ' local like hospitality or packs.
            tables.Add(3, "Documentos_Tratamientos", Traducs.Traducs.Traduc(10403), "T,F,D", True, AppConfiguration.aboe(), True)
            ' Traduc 15087 is also the caption for Comandas_LotesNSerie, so the two rows share
            ' their display text and differ in table name and fourth argument.
            tables.Add(3, "Documentos_LotesNSerie", Traducs.Traducs.Traduc(15087), "T,F,D", True, True, True)
            ' packs is True only when aboe and the package feature are both off, so turning on
            ' either one sets this row's sixth argument to False.
            tables.Add(3, "Documentos_Packs", Traducs.Traducs.Traduc(15380), "T,F,D", True, packs, True)
            ' The header passes "Fges" and its two line tables pass "NFxFges", the header code
            ' with a prefix. The same pattern appears in the AlbaranesVenta rows with "Falba" and
            ' "SNAxFalba".
            tables.Add(1, "FacturasVenta_Cabecera", Traducs.Traducs.Traduc(10663), "Fges", AppConfiguration.abnm(), True, True)
            ' FacturasVenta_Lineas and FacturasVenta_Vto are both level 2 directly after the
            ' header, so they are siblings under FacturasVenta_Cabecera.
            tables.Add(2, "FacturasVenta_Lineas", Traducs.Traducs.Traduc(10457), "NFxFges", AppConfiguration.abnm(), True, True)
            tables.Add(2, "FacturasVenta_Vto", Traducs.Traducs.Traduc(10458), "NFxFges", AppConfiguration.abnm(), True, True)

            ' This row is gated on auxiliaryCancellations, not on a module flag read directly. It
            ' goes False when aboa or the package feature is on.
            tables.Add(1, "Anulaciones_Auxiliares", "(222)-Anulaciones (Auxiliares)", "T,F", auxiliaryCancellations, True, True)

            ' RapportBD, like ParametrosV, uses its table name as the caption, so this caption
            ' does not follow the interface language.
            tables.Add(1, "RapportBD", "RapportBD", "", True, True, True)


            ' These series and substitute-invoice rows sit inside the sales block, so they exist
            ' only when includeSalesTables is True.
            tables.Add(1, "Series", Traducs.Traducs.Traduc(10543), "", True, True, True)
            ' SeriesTpv carries a literal "(224)-" caption, while the Series row before it uses a
            ' Traduc lookup. The level-2 SeriesTpv_IvasPGC follows directly, so it belongs to
            ' SeriesTpv and not to Series.
            tables.Add(1, "SeriesTpv", "(224)-Series del TPV", "", True, True, True)
            tables.Add(2, "SeriesTpv_IvasPGC", "Series IVAS PGC", "", True, True, True)
            ' The "(227)-" prefix on this caption also begins the caption of a row added near the
            ' end of the shared part, so with includeSalesTables True two rows carry the same
            ' prefix. The prefix is plain caption text.
            tables.Add(1, "FacturasSustitutivas_Cabecera", "(227)-Facturas Sustitutivas", "", True, True, True)
            tables.Add(2, "FacturasSustitutivas_Lineas", "Líneas de factura", "", True, True, True)
        End If

        ' Tablas gestion datos
        tables.Add(1, "Agencias_Transporte", Traducs.Traducs.Traduc(10337), "", AppConfiguration.abnm(), True, True)
        ' From Agencias_Transporte above onward, rows are added on every call, whether or not
        ' includeSalesTables is True.
        tables.Add(1, "AlbaranesC_Cabecera", Traducs.Traducs.Traduc(10338), "", True, True, True)
        ' AlbaranesC_Lineas passes True in the fifth argument, so it is added with True even when
        ' abob, which gates its sublines, is False.
        tables.Add(2, "AlbaranesC_Lineas", Traducs.Traducs.Traduc(10339), "", True, True, True)
        ' Only the sublines are gated on abob, and the level-4 TyC rows on the package feature.
        ' The header and lines are always flagged True.
        tables.Add(3, "AlbaranesC_Sublineas", Traducs.Traducs.Traduc(10340), "", AppConfiguration.abob(), True, True)
        ' Reading the two gates together: with abob False and the package feature on, this level-4
        ' row passes True while its level-3 parent passes False.
        tables.Add(4, "AlbaranesC_Sublineas_TyC", Traducs.Traducs.Traduc(10341), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(1, "Almacenes", Traducs.Traducs.Traduc(10342), "", True, True, True)
        ' Thirteen level-2 rows follow Articulos before the next level-1 row, Calles.
        tables.Add(1, "Articulos", Traducs.Traducs.Traduc(10345), "", True, True, True)

        tables.Add(2, "Articulos_Escandallos", Traducs.Traducs.Traduc(10347), "", True, True, True)
        tables.Add(2, "Articulos_Stock", Traducs.Traducs.Traduc(1893), "", True, True, True)
        tables.Add(2, "Articulos_Coeficientes", Traducs.Traducs.Traduc(10350), "", True, True, True)
        tables.Add(2, "Articulos_PreciosPactados", Traducs.Traducs.Traduc(10352), "", True, True, True)
        tables.Add(2, "Articulos_Alternativos", Traducs.Traducs.Traduc(10353), "", True, True, True)
        tables.Add(2, "Articulos_TarifasFactur", Traducs.Traducs.Traduc(10355), "", True, True, True)
        ' Lotes_Lineas and StockLotes_Lineas have no Articulos_ prefix, but they are level 2 and
        ' placed inside the Articulos run. Their position, not their name, puts them in that
        ' group.
        tables.Add(2, "Lotes_Lineas", Traducs.Traducs.Traduc(10356), "", True, True, True)
        tables.Add(2, "StockLotes_Lineas", Traducs.Traducs.Traduc(10357), "", True, True, True)
        ' The three Articulos_TyC rows each call IsPackageFeatureEnabled separately, and they are
        ' the only package-gated rows in this group.
        tables.Add(2, "Articulos_TyC", Traducs.Traducs.Traduc(4731), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "Articulos_TyC_Definicion", Traducs.Traducs.Traduc(10358), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "Articulos_TyC_Stock", Traducs.Traducs.Traduc(10359), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        ' These two rows pass hospitality, so they are on when abnz or abod is True. Apart from
        ' the TyC rows, the rest of the Articulos group passes True.
        tables.Add(2, "Articulos_Alergias", Traducs.Traducs.Traduc(15890), "", hospitality, True, True)
        ' This caption is literal text, unlike the Traduc caption on the row above.
        tables.Add(2, "Articulos_PerfilSuplementos", "Líneas Perfil de Suplementos", "", hospitality, True, True)


        ' Calles is gated on abnk, as are the Clientes_SDO group, ConfigSDO, the Repartidores
        ' group, Zonas and Puntos_ManualesSDO further down, so all of these follow the same flag.
        tables.Add(1, "Calles", Traducs.Traducs.Traduc(10365), "", AppConfiguration.abnk(), True, True)
        ' Clientes itself passes True, and its level-2 rows run down to Puntos_Historico.
        ' Clientes_SDO starts a separate level-1 group.
        tables.Add(1, "Clientes", Traducs.Traducs.Traduc(10366), "", True, True, True)
        tables.Add(2, "Cliente_Empleados", Traducs.Traducs.Traduc(10367), "", True, True, True)
        tables.Add(2, "Clientes_Delegaciones", Traducs.Traducs.Traduc(10369), "", True, True, True)
        tables.Add(2, "Clientes_PersonasContacto", Traducs.Traducs.Traduc(10370), "", True, True, True)
        ' Traduc 10352 is the same caption code used for Articulos_PreciosPactados, so two
        ' different tables show the same text.
        tables.Add(2, "Clientes_PreciosPactadosArticulos", Traducs.Traducs.Traduc(10352), "", True, True, True)
        ' Clientes_Fotos and FichaSalud_Lineas pass aboe, while their Clientes siblings outside
        ' the FicheroRTFClientes row pass True.
        tables.Add(2, "Clientes_Fotos", Traducs.Traducs.Traduc(10371), "", AppConfiguration.aboe(), True, True)
        tables.Add(2, "FichaSalud_Lineas", Traducs.Traducs.Traduc(1889), "", AppConfiguration.aboe(), True, True)
        ' This row passes False in the sixth and seventh arguments. The two FicheroHuella rows
        ' pass the same pair, but gate on True instead of aboe.
        tables.Add(2, "FicheroRTFClientes", Traducs.Traducs.Traduc(10372), "", AppConfiguration.aboe(), False, False)
        ' These points rows pass True, but the SDO copies below pass abnk. With abnk False, these
        ' stay on while the SDO copies go off.
        tables.Add(2, "Puntos_Clientes", Traducs.Traducs.Traduc(10373), "", True, True, True)
        tables.Add(2, "Puntos_Historico", Traducs.Traducs.Traduc(10374), "", True, True, True)
        ' Clientes_SDO is level 1, so it ends the Clientes group, and the two level-2 rows after
        ' it belong to it.
        tables.Add(1, "Clientes_SDO", Traducs.Traducs.Traduc(10375), "", AppConfiguration.abnk(), True, True)
        ' These two rows reuse caption codes 10373 and 10374 from Puntos_Clientes and
        ' Puntos_Historico, so the captions repeat and the table names tell the rows apart.
        tables.Add(2, "Puntos_ClientesSDO", Traducs.Traducs.Traduc(10373), "", AppConfiguration.abnk(), True, True)
        tables.Add(2, "Puntos_HistoricoSDO", Traducs.Traducs.Traduc(10374), "", AppConfiguration.abnk(), True, True)

        ' ConfigSDO is another abnk row, standalone at level 1 with no line rows after it.
        tables.Add(1, "ConfigSDO", Traducs.Traducs.Traduc(10376), "", AppConfiguration.abnk(), True, True)
        ' ComuConfig and its two line rows pass True in every position.
        tables.Add(1, "ComuConfig", Traducs.Traducs.Traduc(10377), "", True, True, True)
        tables.Add(2, "ComuConfig_Lineas", Traducs.Traducs.Traduc(10378), "", True, True, True)
        tables.Add(2, "ComuConfig_LineasLC", Traducs.Traducs.Traduc(10379), "", True, True, True)
        ' Both the fifth and seventh arguments are fixed at False here, whatever modules are
        ' enabled. No other row in the set passes False in the fifth position.
        tables.Add(1, "Config_ComuOffline", Traducs.Traducs.Traduc(10380), "", False, True, False)
        ' Config_ComuTerm passes True in all three flag positions, unlike Config_ComuOffline just
        ' above.
        tables.Add(1, "Config_ComuTerm", Traducs.Traducs.Traduc(10381), "", True, True, True)
        tables.Add(1, "Config_Export", Traducs.Traducs.Traduc(10382), "", True, True, True)
        tables.Add(2, "Config_Export_Lineas", Traducs.Traducs.Traduc(10384), "", True, True, True)

        ' PlantillaTAC has three level-2 rows, with names ending in A, T and S, and each of them
        ' passes True in every position.
        tables.Add(1, "PlantillaTAC", Traducs.Traducs.Traduc(10385), "", True, True, True)

        tables.Add(2, "PlantillaTAC_lineasA", Traducs.Traducs.Traduc(10386), "", True, True, True)
        tables.Add(2, "PlantillaTAC_lineasT", Traducs.Traducs.Traduc(10389), "", True, True, True)
        tables.Add(2, "PlantillaTAC_lineasS", Traducs.Traducs.Traduc(10390), "", True, True, True)

        ' RapportTAC and RapportTEC are standalone level-1 rows with no lines.
        tables.Add(1, "RapportTAC", Traducs.Traducs.Traduc(10391), "", True, True, True)
        tables.Add(1, "RapportTEC", Traducs.Traducs.Traduc(10393), "", True, True, True)
        ' Comandas_Cabecera sits in the shared part and passes True, so unlike the Documentos_
        ' group these rows are added on every call.
        tables.Add(1, "Comandas_Cabecera", Traducs.Traducs.Traduc(10395), "", True, True, True)
        tables.Add(2, "Comandas_Lineas", Traducs.Traducs.Traduc(10396), "", True, True, True)
        ' Comandas_Pagos has a literal caption and is added before the level-3 rows. In call
        ' order, Comandas_Comentarios and the rest therefore follow Pagos rather than
        ' Comandas_Lineas.
        tables.Add(2, "Comandas_Pagos", "Líneas de Pagos", "", True, True, True)
        tables.Add(3, "Comandas_Comentarios", Traducs.Traducs.Traduc(10397), "", True, True, True)
        ' The gate on each of these level-3 rows matches its Documentos_ counterpart: hospitality
        ' for Menus and Fastfood, aboe for Tratamientos and packs for Packs.
        tables.Add(3, "Comandas_Menus", Traducs.Traducs.Traduc(10398), "", hospitality, True, True)
        ' Comandas_Suplementos and Comandas_LotesNSerie pass True, so they stay on even when the
        ' neighbouring hospitality rows are off.
        tables.Add(3, "Comandas_Suplementos", Traducs.Traducs.Traduc(10399), "", True, True, True)
        tables.Add(3, "Comandas_Fastfood", Traducs.Traducs.Traduc(10402), "", hospitality, True, True)
        tables.Add(3, "Comandas_Tratamientos", Traducs.Traducs.Traduc(10403), "", AppConfiguration.aboe(), True, True)
        tables.Add(3, "Comandas_LotesNSerie", Traducs.Traducs.Traduc(15087), "", True, True, True)
        tables.Add(3, "Comandas_Packs", Traducs.Traducs.Traduc(15380), "", packs, True, True)
        ' Comentarios and its language lines are both hospitality-gated, at levels 1 and 2, so
        ' they switch together.
        tables.Add(1, "Comentarios", Traducs.Traducs.Traduc(10405), "", hospitality, True, True)
        tables.Add(2, "Comentarios_Lineas_Idiomas", Traducs.Traducs.Traduc(15381), "", hospitality, True, True)

        ' Conceptos_Caja is a standalone level-1 row passing True.
        tables.Add(1, "Conceptos_Caja", Traducs.Traducs.Traduc(10406), "", True, True, True)

        ' Config_Balanzas through Config_TraspasoHotel are five level-1 rows, each passing True in
        ' all three flag positions.
        tables.Add(1, "Config_Balanzas", Traducs.Traducs.Traduc(10408), "", True, True, True)
        tables.Add(1, "Config_GrabadorasTarjetas", Traducs.Traducs.Traduc(10409), "", True, True, True)
        tables.Add(1, "Config_PulserasProximidad", Traducs.Traducs.Traduc(10410), "", True, True, True)
        tables.Add(1, "Config_Huella", Traducs.Traducs.Traduc(10413), "", True, True, True)
        tables.Add(1, "Config_TraspasoHotel", Traducs.Traducs.Traduc(10415), "", True, True, True)
        ' This level-1 row and its level-2 and level-3 rows below all pass hospitality, so the
        ' whole three-level chain switches together.
        tables.Add(1, "Config_Galvonia", Traducs.Traducs.Traduc(10417), "", hospitality, True, True)
        tables.Add(2, "Plantilla_Galvonia", Traducs.Traducs.Traduc(10419), "", hospitality, True, True)
        tables.Add(3, "Plantilla_Galvonia_Lineas", Traducs.Traducs.Traduc(10422), "", hospitality, True, True)
        ' Config_Pda is hospitality-gated and has no line rows.
        tables.Add(1, "Config_Pda", Traducs.Traducs.Traduc(10424), "", hospitality, True, True)
        ' Config_PGC has two level-2 rows, then Config_PGC_Compras starts a new level-1 group, so
        ' Config_PGC_Compras and its rows are not children of Config_PGC.
        tables.Add(1, "Config_PGC", Traducs.Traducs.Traduc(10428), "", True, True, True)
        tables.Add(2, "Config_PGC_FormasPago", Traducs.Traducs.Traduc(10431), "", True, True, True)
        tables.Add(2, "Config_PGC_ConceptosCaja", Traducs.Traducs.Traduc(10432), "", True, True, True)
        tables.Add(1, "Config_PGC_Compras", Traducs.Traducs.Traduc(10433), "", True, True, True)
        ' This caption is literal text, while its neighbours use Traduc.
        tables.Add(2, "Config_PGC_Ivas_Compra", "Configuración Traspaso Contable Compras (Tablas de Iva)", "", True, True, True)
        tables.Add(2, "Config_PGC_FormaPagos_Compras", Traducs.Traducs.Traduc(10435), "", True, True, True)
        tables.Add(1, "Config_PossControl", Traducs.Traducs.Traduc(10437), "", True, True, True)
        tables.Add(1, "ConfiguracionSQL", Traducs.Traducs.Traduc(10439), "", True, True, True)
        ' Departamentos has two level-2 rows here. Profile copies of the Departamentos rows appear
        ' later under Perfiles_Terminal.
        tables.Add(1, "Departamentos", Traducs.Traducs.Traduc(10440), "", True, True, True)
        tables.Add(2, "DepartamentosAsociados", Traducs.Traducs.Traduc(10442), "", True, True, True)
        tables.Add(2, "Departamentos_Idiomas_Vending", Traducs.Traducs.Traduc(15386), "", True, True, True)

        ' Camareros heads four level-2 rows, from Camareros_AccesoInformes through
        ' Acceso_Empleados.
        tables.Add(1, "Camareros", Traducs.Traducs.Traduc(10448), "", True, True, True)
        tables.Add(2, "Camareros_AccesoInformes", Traducs.Traducs.Traduc(10449), "", True, True, True)
        tables.Add(2, "Camareros_ExtrasControlPresencia", "Extras Control de Presencia", "", True, True, True)
        ' Like FicheroHuellaUsuarios below, this passes False, False in the last two arguments
        ' while the rest of the Camareros group passes True, True.
        tables.Add(2, "FicheroHuellaCamarero", Traducs.Traducs.Traduc(10450), "", True, False, False)

        ' Acceso_Empleados is level 2 and comes after FicheroHuellaCamarero, so it stays inside
        ' the Camareros group. It is the only aboe-gated row in that group.
        tables.Add(2, "Acceso_Empleados", Traducs.Traducs.Traduc(10451), "", AppConfiguration.aboe(), True, True)

        ' Config_Fidelizacion and Puntos_Manuales are level 1 and pass True. Puntos_Manuales has
        ' an abnk-gated SDO counterpart added later.
        tables.Add(1, "Config_Fidelizacion", Traducs.Traducs.Traduc(10452), "", True, True, True)
        tables.Add(1, "Puntos_Manuales", Traducs.Traducs.Traduc(10453), "", True, True, True)
        ' Fabricacion_Cabecera (singular) here and Fabricaciones_Cabecera (plural) further down
        ' are separate table names, each with its own lines.
        tables.Add(1, "Fabricacion_Cabecera", Traducs.Traducs.Traduc(10454), "", True, True, True)
        tables.Add(2, "Fabricacion_Lineas", Traducs.Traducs.Traduc(10455), "", True, True, True)
        tables.Add(1, "FacturasC_Cabecera", Traducs.Traducs.Traduc(10456), "", True, True, True)
        ' FacturasC_Lineas and FacturasC_Vtos reuse captions 10457 and 10458 from
        ' FacturasVenta_Lineas and FacturasVenta_Vto, but they pass True where those rows pass
        ' abnm.
        tables.Add(2, "FacturasC_Lineas", Traducs.Traducs.Traduc(10457), "", True, True, True)
        tables.Add(2, "FacturasC_Vtos", Traducs.Traducs.Traduc(10458), "", True, True, True)
        tables.Add(1, "Familias", Traducs.Traducs.Traduc(10460), "", True, True, True)
        ' DefinicionFastFood and its lines are hospitality-gated, matching the Fastfood rows in
        ' the Comandas_ and Documentos_ groups.
        tables.Add(1, "DefinicionFastFood", Traducs.Traducs.Traduc(10461), "", hospitality, True, True)
        tables.Add(2, "DefinicionFastFood_Lineas", Traducs.Traducs.Traduc(10462), "", hospitality, True, True)
        ' Control_Presencia carries "T,P" and Historico_Control_Presencia further down carries
        ' "P". Keep the fourth argument as it stands when copying either row.
        tables.Add(1, "Control_Presencia", Traducs.Traducs.Traduc(10463), "T,P", True, True, True)
        ' FormasDePago passes True on every call, unlike the abnm-gated MedioDeCobros row further
        ' down.
        tables.Add(1, "FormasDePago", Traducs.Traducs.Traduc(10464), "", True, True, True)

        ' GrupoComentarios and GruposMenu are each a hospitality-gated level-1 row with one
        ' hospitality-gated level-2 row, and both level-2 captions are literal text.
        tables.Add(1, "GrupoComentarios", Traducs.Traducs.Traduc(10465), "", hospitality, True, True)
        tables.Add(2, "GrupoComentarios_Lineas_Idiomas", "Líneas Grupo de Comentarios", "", hospitality, True, True)
        tables.Add(1, "GruposMenu", Traducs.Traducs.Traduc(10466), "", hospitality, True, True)
        tables.Add(2, "GruposMenu_Idiomas", "Idiomas Grupos de Menú", "", hospitality, True, True)

        tables.Add(1, "Impresoras", Traducs.Traducs.Traduc(10467), "", True, True, True)
        tables.Add(1, "Informes_Automaticos", Traducs.Traducs.Traduc(10468), "", True, True, True)
        ' The caption is a literal string rather than a Traduc lookup, so it does not change with
        ' the interface language.
        tables.Add(1, "Iva", "(51)-Iva", "", True, True, True)
        ' Locales has one level-2 row, and that row has a literal caption.
        tables.Add(1, "Locales", Traducs.Traducs.Traduc(10470), "", True, True, True)
        tables.Add(2, "Locales_ConfigEnviosSincronizacion", "Configuración Envíos Sincronización", "", True, True, True)
        tables.Add(1, "MaxiPantalla_Cabecera", Traducs.Traducs.Traduc(10471), "", True, True, True)
        tables.Add(2, "MaxiPantalla_PLUS", Traducs.Traducs.Traduc(10472), "", True, True, True)
        ' DefinicionMenu and its Platos lines follow hospitality, like the Menus rows elsewhere.
        tables.Add(1, "DefinicionMenu", Traducs.Traducs.Traduc(10475), "", hospitality, True, True)
        tables.Add(2, "DefinicionMenu_Platos", Traducs.Traducs.Traduc(10476), "", hospitality, True, True)
        tables.Add(1, "ConexionesRemotas", Traducs.Traducs.Traduc(10477), "", True, True, True)

        ' PlantillaLineC heads four level-2 rows, all passing True.
        tables.Add(1, "PlantillaLineC", Traducs.Traducs.Traduc(10479), "", True, True, True)
        tables.Add(2, "PlantillaLineC_lineasT", Traducs.Traducs.Traduc(10481), "", True, True, True)
        tables.Add(2, "PlantillaLineC_LineasPerfiles", Traducs.Traducs.Traduc(10482), "", True, True, True)
        tables.Add(2, "PlantillaLineC_LineasPreciosProgramados", Traducs.Traducs.Traduc(14106), "", True, True, True)
        tables.Add(2, "PlantillaLineC_Series", Traducs.Traducs.Traduc(16283), "", True, True, True)
        ' Marcas is the first abnm-gated row in the shared part after Agencias_Transporte.
        tables.Add(1, "Marcas", Traducs.Traducs.Traduc(10483), "", AppConfiguration.abnm(), True, True)

        ' Mesas_Juntadas follows hospitality, while Monedas and MotivosDeTraspaso after it pass
        ' True.
        tables.Add(1, "Mesas_Juntadas", Traducs.Traducs.Traduc(10485), "", hospitality, True, True)
        tables.Add(1, "Monedas", Traducs.Traducs.Traduc(10487), "", True, True, True)
        tables.Add(1, "MotivosDeTraspaso", Traducs.Traducs.Traduc(10489), "", True, True, True)
        ' Only the level-1 row carries "F". Its TyC and Lotes rows pass an empty fourth argument.
        tables.Add(1, "Ventas_Movimientos_Stock", Traducs.Traducs.Traduc(10490), "F", True, True, True)
        ' The TyC row depends on the package feature, while the Lotes row passes True, so with the
        ' package feature off only the Lotes row stays on under Ventas_Movimientos_Stock.
        tables.Add(2, "Ventas_Movimientos_Stock_TyC", Traducs.Traducs.Traduc(10491), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "Ventas_Movimientos_Stock_Lotes", Traducs.Traducs.Traduc(15088), "", True, True, True)
        tables.Add(1, "ParamCintaDeControl", Traducs.Traducs.Traduc(10493), "", True, True, True)
        tables.Add(1, "ParamGenerales", Traducs.Traducs.Traduc(10495), "", True, True, True)
        tables.Add(1, "PasswordsDisco", Traducs.Traducs.Traduc(10496), "", True, True, True)
        ' Usuarios_Huella is level 2 under PasswordsDisco and passes True in all three positions.
        tables.Add(2, "Usuarios_Huella", Traducs.Traducs.Traduc(10498), "", True, True, True)
        ' This is level 3, under Usuarios_Huella, which is itself level 2 under PasswordsDisco. It
        ' carries False, False in the last two arguments.
        tables.Add(3, "FicheroHuellaUsuarios", Traducs.Traducs.Traduc(10499), "", True, False, False)

        ' Pedidos_Cabecera and Pedidos_Lineas pass True, and only the level-3 TyC row in this
        ' group depends on the package feature.
        tables.Add(1, "Pedidos_Cabecera", Traducs.Traducs.Traduc(10500), "", True, True, True)
        tables.Add(2, "Pedidos_Lineas", Traducs.Traducs.Traduc(10501), "", True, True, True)
        tables.Add(3, "Pedidos_Sublineas_TyC", Traducs.Traducs.Traduc(10502), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        ' PedidosCentral has its own header and lines. A template pair for it appears later as
        ' Plantillas_PedCentral.
        tables.Add(1, "PedidosCentral_Cabecera", Traducs.Traducs.Traduc(10503), "", True, True, True)
        tables.Add(2, "PedidosCentral_Lineas", Traducs.Traducs.Traduc(10504), "", True, True, True)

        ' PerfilesDeComentarios and its two level-2 rows all pass hospitality.
        tables.Add(1, "PerfilesDeComentarios", Traducs.Traducs.Traduc(10505), "", hospitality, True, True)
        tables.Add(2, "PerfilesGrupoComentarios", Traducs.Traducs.Traduc(10506), "", hospitality, True, True)
        tables.Add(2, "PerfilesDesgloseComentarios", Traducs.Traducs.Traduc(10507), "", hospitality, True, True)

        ' Perfiles_Terminal holds profile copies of the Departamentos rows: Departamentos_Perfiles
        ' at level 2 and DepartamentosAsociados_Perfiles at level 3, mirroring Departamentos and
        ' DepartamentosAsociados.
        tables.Add(1, "Perfiles_Terminal", Traducs.Traducs.Traduc(10508), "", True, True, True)
        tables.Add(2, "Departamentos_Perfiles", Traducs.Traducs.Traduc(10509), "", True, True, True)
        tables.Add(3, "DepartamentosAsociados_Perfiles", Traducs.Traducs.Traduc(10510), "", True, True, True)

        ' Articulos_Perfil drops back to level 2 after the level-3 row above, so it is a second
        ' child of Perfiles_Terminal, not of Departamentos_Perfiles.
        tables.Add(2, "Articulos_Perfil", Traducs.Traducs.Traduc(10511), "", True, True, True)
        tables.Add(1, "Plantillas_PedAlba_Cabecera", Traducs.Traducs.Traduc(10513), "", True, True, True)
        tables.Add(2, "Plantillas_PedAlba_Lineas", Traducs.Traducs.Traduc(10514), "", True, True, True)
        tables.Add(1, "Poblaciones", Traducs.Traducs.Traduc(10516), "", True, True, True)
        tables.Add(1, "Proveedores", Traducs.Traducs.Traduc(10517), "", True, True, True)
        ' Regularizaciones runs four levels deep. Its level-4 TyC row depends on the package
        ' feature, while the three levels above pass True.
        tables.Add(1, "Regularizaciones_Cabecera", Traducs.Traducs.Traduc(10519), "", True, True, True)
        tables.Add(2, "Regularizaciones_Lineas", Traducs.Traducs.Traduc(10520), "", True, True, True)
        tables.Add(3, "Regularizaciones_Sublineas", Traducs.Traducs.Traduc(10522), "", True, True, True)
        tables.Add(4, "Regularizaciones_Sublineas_TyC", Traducs.Traducs.Traduc(10523), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        ' Repartidores and its lines are abnk rows.
        tables.Add(1, "Repartidores", Traducs.Traducs.Traduc(10524), "", AppConfiguration.abnk(), True, True)
        tables.Add(2, "Repartidores_Lineas", Traducs.Traducs.Traduc(10525), "", AppConfiguration.abnk(), True, True)
        ' Representantes and both commission rows pass abnm, so the three switch together.
        tables.Add(1, "Representantes", Traducs.Traducs.Traduc(10527), "", AppConfiguration.abnm(), True, True)
        tables.Add(2, "Representantes_Comision_Articulos", Traducs.Traducs.Traduc(507), "", AppConfiguration.abnm(), True, True)
        tables.Add(2, "Representantes_Comision_Familias", Traducs.Traducs.Traduc(508), "", AppConfiguration.abnm(), True, True)
        ' These three rows pass hospitality, while the later Config_Reservas, ReservasCalendario
        ' and Reservas_Hosteleria rows use abnz alone. With only abod set, these three are on and
        ' those are off.
        tables.Add(1, "Reservas_Cabecera", Traducs.Traducs.Traduc(10529), "", hospitality, True, True)
        tables.Add(2, "Reservas_Mesas", Traducs.Traducs.Traduc(10530), "", hospitality, True, True)
        tables.Add(2, "Reservas_Productos", Traducs.Traducs.Traduc(10532), "", hospitality, True, True)
        ' Every row in the ResumenVentas group, down to level 3, carries "T,F". Unlike the other
        ' back-office rows, this group is flagged True in all three positions.
        tables.Add(1, "ResumenVentas_Cabecera", Traducs.Traducs.Traduc(10533), "T,F", True, True, True)
        tables.Add(2, "ResumenVentas_Lineas", Traducs.Traducs.Traduc(10535), "T,F", True, True, True)
        tables.Add(3, "ResumenVentas_Sublineas", Traducs.Traducs.Traduc(10536), "T,F", True, True, True)
        ' ResumenVentas_Lotes is level 3 directly after ResumenVentas_Sublineas, so it is a
        ' sibling of the sublines.
        tables.Add(3, "ResumenVentas_Lotes", Traducs.Traducs.Traduc(15095), "T,F", True, True, True)
        ' Salones heads five hospitality-gated level-2 rows.
        tables.Add(1, "Salones", Traducs.Traducs.Traduc(10537), "", hospitality, True, True)
        ' Traduc 10539 is reused for TerminalesTipoPrecio further down, which passes True rather
        ' than hospitality.
        tables.Add(2, "SalonesTipoPrecio", Traducs.Traducs.Traduc(10539), "", hospitality, True, True)
        tables.Add(2, "SalonesPlusApertura", Traducs.Traducs.Traduc(10541), "", hospitality, True, True)
        tables.Add(2, "SalonesAperturaPax", Traducs.Traducs.Traduc(10542), "", hospitality, True, True)
        tables.Add(2, "SalonesNiveles", Traducs.Traducs.Traduc(15754), "", hospitality, True, True)
        tables.Add(2, "SalonesRangoMesas", Traducs.Traducs.Traduc(16282), "", hospitality, True, True)
        ' StockInicial has two level-3 rows after its lines, and only the TyC one is
        ' package-gated.
        tables.Add(1, "StockInicial_Cabecera", Traducs.Traducs.Traduc(10544), "", True, True, True)
        tables.Add(2, "StockInicial_Lineas", Traducs.Traducs.Traduc(10546), "", True, True, True)
        tables.Add(3, "StockInicial_Sublineas", Traducs.Traducs.Traduc(10547), "", True, True, True)
        tables.Add(3, "StockInicial_Sublineas_TyC", Traducs.Traducs.Traduc(10548), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)

        tables.Add(1, "Fabricaciones_Cabecera", Traducs.Traducs.Traduc(10549), "", True, True, True)
        tables.Add(2, "Fabricaciones_Lineas", Traducs.Traducs.Traduc(10550), "", True, True, True)
        ' Fabricaciones_Sublineas reuses caption 10550 from Fabricaciones_Lineas, so the lines and
        ' the sublines show the same text.
        tables.Add(3, "Fabricaciones_Sublineas", Traducs.Traducs.Traduc(10550), "", True, True, True)

        tables.Add(1, "SubFamilias", Traducs.Traducs.Traduc(10553), "", True, True, True)
        ' Tarifas is abnm-gated, while TarjetasPrepago and Terminales around it pass True.
        tables.Add(1, "Tarifas", Traducs.Traducs.Traduc(10554), "", AppConfiguration.abnm(), True, True)
        tables.Add(1, "TarjetasPrepago", Traducs.Traducs.Traduc(10555), "", True, True, True)
        tables.Add(2, "TarjetasPrepago_Movimientos", Traducs.Traducs.Traduc(10556), "", True, True, True)
        ' Terminales heads seven level-2 rows plus one level-3 row, BotoneraTPV.
        tables.Add(1, "Terminales", Traducs.Traducs.Traduc(10645), "", True, True, True)
        tables.Add(2, "TerminalesTipoPrecio", Traducs.Traducs.Traduc(10539), "", True, True, True)
        tables.Add(2, "Terminales_HoraFeliz", Traducs.Traducs.Traduc(10647), "", True, True, True)
        tables.Add(2, "Terminales_Impresoras_Auxiliares", Traducs.Traducs.Traduc(10649), "", True, True, True)
        tables.Add(2, "TerminalesEmpleados", Traducs.Traducs.Traduc(2637), "", True, True, True)
        tables.Add(2, "BotoneraTPV_Cabecera", Traducs.Traducs.Traduc(1839), "", True, True, True)
        ' After this level-3 row, the next rows drop back to level 2. Adding a deeper row here
        ' would attach it under BotoneraTPV_Cabecera rather than Terminales.
        tables.Add(3, "BotoneraTPV", Traducs.Traducs.Traduc(10650), "", True, True, True)

        ' TerminalesSeries and TerminalesBloqueosAperturaCaja return to level 2 after BotoneraTPV,
        ' so they are children of Terminales again.
        tables.Add(2, "TerminalesSeries", Traducs.Traducs.Traduc(21878), "", True, True, True)

        tables.Add(2, "TerminalesBloqueosAperturaCaja", "Bloqueos Apertura de caja", "", True, True, True)

        ' TipoAlbaranCompra and TipoEmpleado pass True, while the three Tipos_ rows between them
        ' pass abnm.
        tables.Add(1, "TipoAlbaranCompra", Traducs.Traducs.Traduc(10651), "", True, True, True)
        tables.Add(1, "Tipos_Articulos", Traducs.Traducs.Traduc(10652), "", AppConfiguration.abnm(), True, True)
        tables.Add(1, "Tipos_Clientes", Traducs.Traducs.Traduc(10653), "", AppConfiguration.abnm(), True, True)
        tables.Add(1, "Tipos_Remesas", Traducs.Traducs.Traduc(10654), "", AppConfiguration.abnm(), True, True)
        tables.Add(1, "TipoEmpleado", Traducs.Traducs.Traduc(10655), "", True, True, True)
        ' TraspasoAlmacenes_Sublineas is level 2, a sibling of the lines rather than a child, and
        ' the level-3 TyC row follows it.
        tables.Add(1, "TraspasoAlmacenes_Cabecera", Traducs.Traducs.Traduc(10656), "", True, True, True)
        tables.Add(2, "TraspasoAlmacenes_Lineas", Traducs.Traducs.Traduc(10657), "", True, True, True)
        tables.Add(2, "TraspasoAlmacenes_Sublineas", Traducs.Traducs.Traduc(10658), "", True, True, True)
        tables.Add(3, "TraspasoAlmacenes_Sublineas_TyC", Traducs.Traducs.Traduc(10659), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        ' Turnos has one level-2 row with a literal caption.
        tables.Add(1, "Turnos", Traducs.Traducs.Traduc(10660), "", True, True, True)
        tables.Add(2, "Turnos_CajonTerminales", "Turnos-Cajón Terminales-", "", True, True, True)
        ' Zonas follows abnk and Zonas_Facturacion follows abnm, so the two can differ.
        tables.Add(1, "Zonas", Traducs.Traducs.Traduc(10661), "", AppConfiguration.abnk(), True, True)
        tables.Add(1, "Zonas_Facturacion", Traducs.Traducs.Traduc(10662), "", AppConfiguration.abnm(), True, True)

        ' scheduledOrders is True only when abod and abnm are both True, so these two rows can be
        ' off while the abnm-gated AlbaranesVenta rows below are on.
        tables.Add(1, "PedidosProgramadosVenta_Cabecera", Traducs.Traducs.Traduc(10664), "", scheduledOrders, True, True)
        ' Both scheduled-order rows read the same local, so they are always added with the same
        ' fifth argument.
        tables.Add(2, "PedidosProgramadosVenta_Lineas", Traducs.Traducs.Traduc(10665), "", scheduledOrders, True, True)
        ' The header carries "Falba" and every row under it carries "SNAxFalba". The sublines
        ' split their gates: abob, IsPackageFeatureEnabled and abnm, while the header and lines
        ' use abnm.
        tables.Add(1, "AlbaranesVenta_Cabecera", Traducs.Traducs.Traduc(10666), "Falba", AppConfiguration.abnm(), True, True)
        tables.Add(2, "AlbaranesVenta_Lineas", Traducs.Traducs.Traduc(10667), "SNAxFalba", AppConfiguration.abnm(), True, True)
        tables.Add(3, "AlbaranesVenta_SubLineas", Traducs.Traducs.Traduc(10668), "SNAxFalba", AppConfiguration.abob(), True, True)
        tables.Add(3, "AlbaranesVenta_Sublineas_TyC", Traducs.Traducs.Traduc(10669), "SNAxFalba", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        ' AlbaranesVenta_SubLineas_Stock repeats the header's abnm gate, so with abnm True and
        ' abob False it stays on while AlbaranesVenta_SubLineas goes off.
        tables.Add(3, "AlbaranesVenta_SubLineas_Stock", Traducs.Traducs.Traduc(14803), "SNAxFalba", AppConfiguration.abnm(), True, True)
        ' PedidosVenta and PresupuestosVenta carry no codes like "Falba", and their fourth
        ' argument is empty.
        tables.Add(1, "PedidosVenta_Cabecera", Traducs.Traducs.Traduc(10670), "", AppConfiguration.abnm(), True, True)
        tables.Add(2, "PedidosVenta_Lineas", Traducs.Traducs.Traduc(10671), "", AppConfiguration.abnm(), True, True)
        tables.Add(3, "PedidosVenta_SubLineas_TyC", Traducs.Traducs.Traduc(10672), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(1, "PresupuestosVenta_Cabecera", Traducs.Traducs.Traduc(10673), "", AppConfiguration.abnm(), True, True)
        tables.Add(2, "PresupuestosVenta_Lineas", Traducs.Traducs.Traduc(10674), "", AppConfiguration.abnm(), True, True)
        ' From MedioDeCobros through Numeracion_Clientes every row passes abnm, so abnm False sets
        ' the whole run to False.
        tables.Add(1, "MedioDeCobros", Traducs.Traducs.Traduc(10675), "", AppConfiguration.abnm(), True, True)
        tables.Add(1, "Remesas_Cabecera", Traducs.Traducs.Traduc(10676), "", AppConfiguration.abnm(), True, True)
        tables.Add(2, "Remesas_Lineas", Traducs.Traducs.Traduc(10677), "", AppConfiguration.abnm(), True, True)
        tables.Add(3, "Remesas_SubLineas", Traducs.Traducs.Traduc(10678), "", AppConfiguration.abnm(), True, True)
        tables.Add(1, "Numeracion_Clientes", Traducs.Traducs.Traduc(10680), "", AppConfiguration.abnm(), True, True)

        ' Config_PGC_Gestion is abnm-gated, unlike Config_PGC and Config_PGC_Compras earlier,
        ' which pass True.
        tables.Add(1, "Config_PGC_Gestion", Traducs.Traducs.Traduc(10683), "", AppConfiguration.abnm(), True, True)
        tables.Add(2, "Config_PGC_Ivas_Gestion", Traducs.Traducs.Traduc(10685), "", AppConfiguration.abnm(), True, True)
        ' Vales is the only row gated on abnq.
        tables.Add(1, "Vales", Traducs.Traducs.Traduc(10687), "", AppConfiguration.abnq(), True, True)
        tables.Add(1, "Lotes_Perfiles", Traducs.Traducs.Traduc(10688), "", True, True, True)
        tables.Add(1, "Lotes_Traspasos_Cabecera", Traducs.Traducs.Traduc(10689), "", True, True, True)
        tables.Add(2, "Lotes_Traspasos_Lineas", Traducs.Traducs.Traduc(10690), "", True, True, True)
        ' Config_ComuPDF passes True, but EnviosPendientesPDF and RapportEnviosPDF after it are
        ' abnm-gated.
        tables.Add(1, "Config_ComuPDF", Traducs.Traducs.Traduc(10691), "", True, True, True)
        tables.Add(1, "EnviosPendientesPDF", Traducs.Traducs.Traduc(10692), "", AppConfiguration.abnm(), True, True)
        tables.Add(2, "EnviosPendientesPDF_Lineas", "Líenas Envíos pendientes en PDF", "", AppConfiguration.abnm(), True, True)
        tables.Add(1, "RapportEnviosPDF", Traducs.Traducs.Traduc(10693), "", AppConfiguration.abnm(), True, True)
        ' This is gated on abod alone, so it stays on when only abod is set even though
        ' scheduledOrders may be False.
        tables.Add(1, "LibretaEncargos_Cabecera", Traducs.Traducs.Traduc(10694), "", AppConfiguration.abod(), True, True)
        tables.Add(2, "LibretaEncargos_Lineas", Traducs.Traducs.Traduc(10695), "", AppConfiguration.abod(), True, True)
        ' missingItemSound is True when aboa or abod is True.
        tables.Add(1, "Sonido_Articulo_Inexistente", Traducs.Traducs.Traduc(10696), "", missingItemSound, True, True)
        tables.Add(1, "TeclaUtilidadExterna", Traducs.Traducs.Traduc(10697), "", True, True, True)
        tables.Add(1, "Visa_Historico", Traducs.Traducs.Traduc(10698), "", True, True, True)
        tables.Add(1, "SegundaPantallaCabecera", Traducs.Traducs.Traduc(10699), "", True, True, True)
        tables.Add(2, "SegundaPantallaMarquesinaTextos", Traducs.Traducs.Traduc(10700), "", True, True, True)
        tables.Add(2, "SegundaPantallaPresentacion", Traducs.Traducs.Traduc(10701), "", True, True, True)
        tables.Add(1, "PlantillaRecepcionProg", Traducs.Traducs.Traduc(10702), "", True, True, True)
        ' abnl gates Relaciones_Publicas, Config_PuestaAceroDis, ConfigGuardarropa,
        ' ConsumicionesDiscoteca and Percha, while Config_CopiasProg between them passes True.
        tables.Add(1, "Relaciones_Publicas", Traducs.Traducs.Traduc(10703), "", AppConfiguration.abnl(), True, True)
        tables.Add(1, "Config_CopiasProg", Traducs.Traducs.Traduc(10705), "", True, True, True)
        tables.Add(1, "Config_PuestaAceroDis", Traducs.Traducs.Traduc(10707), "", AppConfiguration.abnl(), True, True)
        tables.Add(1, "ConfigGuardarropa", Traducs.Traducs.Traduc(10708), "", AppConfiguration.abnl(), True, True)
        tables.Add(1, "ConsumicionesDiscoteca", Traducs.Traducs.Traduc(10709), "", AppConfiguration.abnl(), True, True)
        tables.Add(1, "Percha", Traducs.Traducs.Traduc(10710), "", AppConfiguration.abnl(), True, True)
        tables.Add(1, "Articulos_Borrados", Traducs.Traducs.Traduc(10711), "", True, True, True)
        ' The two Bonos groups pass aboe throughout, like the Planning and Tratamientos groups
        ' below.
        tables.Add(1, "Bonos_Cabecera", Traducs.Traducs.Traduc(10712), "", AppConfiguration.aboe(), True, True)
        tables.Add(2, "Bonos_Lineas", Traducs.Traducs.Traduc(10713), "", AppConfiguration.aboe(), True, True)
        tables.Add(1, "BonosVendidos", Traducs.Traducs.Traduc(10714), "", AppConfiguration.aboe(), True, True)
        tables.Add(2, "BonosVendidos_Lineas", Traducs.Traducs.Traduc(10715), "", AppConfiguration.aboe(), True, True)

        tables.Add(1, "BotoneraTPVConfigTeclas_Cabecera", Traducs.Traducs.Traduc(10716), "", True, True, True)
        tables.Add(2, "BotoneraTPVConfigTeclas", Traducs.Traducs.Traduc(10717), "", True, True, True)

        ' FichaSalud_Cabecera has one level-2 row here, FichaSalud_Preguntas. FichaSalud_Lineas
        ' was added earlier under Clientes, so it is not part of this group.
        tables.Add(1, "FichaSalud_Cabecera", Traducs.Traducs.Traduc(10718), "", AppConfiguration.aboe(), True, True)
        tables.Add(2, "FichaSalud_Preguntas", Traducs.Traducs.Traduc(10719), "", AppConfiguration.aboe(), True, True)

        ' Planning runs three levels deep, and every row in it passes aboe.
        tables.Add(1, "Planning", Traducs.Traducs.Traduc(10720), "", AppConfiguration.aboe(), True, True)
        tables.Add(2, "Planning_Horario", Traducs.Traducs.Traduc(10721), "", AppConfiguration.aboe(), True, True)
        tables.Add(2, "Planning_Servicios_Empleados", Traducs.Traducs.Traduc(10722), "", AppConfiguration.aboe(), True, True)
        ' This level-3 row has a literal caption and sits under Planning_Servicios_Empleados.
        tables.Add(3, "Planning_Servicios_Empleados_CalendarioBloqueos", "SubLíneas de servicios / empleados", "", AppConfiguration.aboe(), True, True)

        ' Planning_Cita_Anulacion is level 1, so it is not a child of Planning_Cita.
        tables.Add(1, "Planning_Cita", Traducs.Traducs.Traduc(10723), "", AppConfiguration.aboe(), True, True)
        tables.Add(2, "Planning_Cita_Articulo", Traducs.Traducs.Traduc(10726), "", AppConfiguration.aboe(), True, True)
        tables.Add(1, "Planning_Cita_Anulacion", Traducs.Traducs.Traduc(10727), "", AppConfiguration.aboe(), True, True)
        tables.Add(1, "Tratamientos", Traducs.Traducs.Traduc(10729), "", AppConfiguration.aboe(), True, True)
        tables.Add(2, "Tratamientos_Lineas", Traducs.Traducs.Traduc(10731), "", AppConfiguration.aboe(), True, True)
        tables.Add(1, "Precios_Temporales", Traducs.Traducs.Traduc(10732), "", True, True, True)
        ' The NSerie rows use abob, the same flag that gates the sublines of AlbaranesC and
        ' AlbaranesVenta.
        tables.Add(1, "NSerie_Cabecera", Traducs.Traducs.Traduc(10733), "", AppConfiguration.abob(), True, True)
        tables.Add(2, "NSerie_Lineas", Traducs.Traducs.Traduc(10734), "", AppConfiguration.abob(), True, True)

        ' The Activacion_Rebajas and Arreglos groups call IsPackageFeatureEnabled once for each
        ' row.
        tables.Add(1, "Activacion_RebajasTyC", Traducs.Traducs.Traduc(10737), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "Activacion_RebajasLineasTyC", Traducs.Traducs.Traduc(10738), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)

        tables.Add(1, "Arreglos", Traducs.Traducs.Traduc(10739), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "Arreglos_Lineas", Traducs.Traducs.Traduc(10740), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)

        tables.Add(1, "ChequesRegalo", Traducs.Traducs.Traduc(10742), "", True, True, True)

        tables.Add(1, "Config_ConsultaStock", Traducs.Traducs.Traduc(10744), "", True, True, True)
        tables.Add(2, "Config_ConsultaStock_Lineas", Traducs.Traducs.Traduc(10746), "", True, True, True)

        tables.Add(1, "Config_LectorTarjetas", Traducs.Traducs.Traduc(10748), "", True, True, True)
        tables.Add(1, "Config_RecargasMovil", Traducs.Traducs.Traduc(10749), "", True, True, True)

        ' Config_RecargasMovil has one level-2 row. The blank line above does not affect grouping,
        ' only the level and the call order do.
        tables.Add(2, "Config_RecargasMovil_Operadores", Traducs.Traducs.Traduc(10750), "", True, True, True)
        ' Config_RemesasHos uses abnz alone, unlike Remesas_Cabecera, which uses abnm.
        tables.Add(1, "Config_RemesasHos", Traducs.Traducs.Traduc(10751), "", AppConfiguration.abnz(), True, True)
        ' The clothing-related rows from here on all use IsPackageFeatureEnabled directly. That
        ' same flag also clears packs and auxiliaryCancellations.
        tables.Add(1, "Modistas", Traducs.Traducs.Traduc(10752), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "Modistas_Lineas", Traducs.Traducs.Traduc(10753), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        ' Plantilla_TyC_Cabecera has three level-2 rows, one for each dimension line table.
        tables.Add(1, "Plantilla_TyC_Cabecera", Traducs.Traducs.Traduc(10754), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "Plantilla_TyC_Lineas_Dimension1", Traducs.Traducs.Traduc(10755), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "Plantilla_TyC_Lineas_Dimension2", Traducs.Traducs.Traduc(10756), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "Plantilla_TyC_Lineas_Dimension3", Traducs.Traducs.Traduc(10757), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)

        tables.Add(1, "RecargasMovil_Historico", Traducs.Traducs.Traduc(10758), "", True, True, True)
        ' ReservaArticulos and Temporadas are also package-gated, unlike RecargasMovil_Historico
        ' before them, which passes True.
        tables.Add(1, "ReservaArticulos_Cabecera", Traducs.Traducs.Traduc(10759), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(2, "ReservaArticulos_Lineas", Traducs.Traducs.Traduc(10760), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)
        tables.Add(1, "Temporadas", Traducs.Traducs.Traduc(10761), "", AppConfiguration.IsPackageFeatureEnabled(), True, True)

        tables.Add(1, "Config_Bavel", Traducs.Traducs.Traduc(10762), "", True, True, True)

        ' Config_CajonAutomatico and Grupos_De_Terminales are two-level groups passing True
        ' throughout.
        tables.Add(1, "Config_CajonAutomatico", Traducs.Traducs.Traduc(10763), "", True, True, True)
        tables.Add(2, "Config_CajonAutomatico_Lineas", Traducs.Traducs.Traduc(10765), "", True, True, True)

        tables.Add(1, "Grupos_De_Terminales_Cabecera", Traducs.Traducs.Traduc(13607), "", True, True, True)
        tables.Add(2, "Grupos_De_Terminales_Lineas", Traducs.Traducs.Traduc(13608), "", True, True, True)

        ' Config_Android passes hospitality, but its level-2 and level-3 rows pass True. With abnz
        ' and abod both False, the children are True under a False header.
        tables.Add(1, "Config_Android", Traducs.Traducs.Traduc(13680), "", hospitality, True, True)
        tables.Add(2, "Config_Handys_GrupoDeTrabajo", Traducs.Traducs.Traduc(21879), "", True, True, True)
        ' These two level-3 rows follow Config_Handys_GrupoDeTrabajo, so they sit under it rather
        ' than directly under Config_Android.
        tables.Add(3, "Config_Android_FormasPago", "Formas de Pago", "", True, True, True)
        tables.Add(3, "Config_Android_Sugerencias", "Sugerencias", "", True, True, True)


        ' These rows use abnz alone, not hospitality. With only abod True, they get False while
        ' Comandas_Menus and similar rows get True.
        tables.Add(1, "Articulos_CartaElectronica_Cabecera", Traducs.Traducs.Traduc(13699), "", AppConfiguration.abnz(), True, True)  ' carta electrónica 
        tables.Add(2, "Articulos_CartaElectronica_Lineas", Traducs.Traducs.Traduc(13700), "", AppConfiguration.abnz(), True, True)  ' carta electrónica 
        tables.Add(2, "Articulos_Alergias_CartaElectronica_Lineas", Traducs.Traducs.Traduc(15838), "", AppConfiguration.abnz(), True, True)  ' carta electrónica 
        ' The configuration header and its IP lines use abnz alone, just like the carta rows
        ' above.
        tables.Add(1, "Config_CartaElectronica_Cabecera", Traducs.Traducs.Traduc(13709), "", AppConfiguration.abnz(), True, True)  ' conf.carta electrónica 
        tables.Add(2, "Config_CartaElectronica_LineasIP", Traducs.Traducs.Traduc(13710), "", AppConfiguration.abnz(), True, True)  ' conf.carta electrónica 

        tables.Add(1, "Perfil_Listados_Cabecera", Traducs.Traducs.Traduc(13707), "", True, True, True)
        tables.Add(2, "Perfil_Listados_Lineas", Traducs.Traducs.Traduc(13708), "", True, True, True)
        tables.Add(1, "ArticulosAlter_Borrados", Traducs.Traducs.Traduc(13711), "", True, True, True)
        tables.Add(1, "CodigoBarrasCompuesto_Cabecera", Traducs.Traducs.Traduc(13712), "", True, True, True)
        tables.Add(2, "CodigoBarrasCompuesto_Lineas", Traducs.Traducs.Traduc(13713), "", True, True, True)
        tables.Add(1, "Config_SMS", Traducs.Traducs.Traduc(13714), "", True, True, True)
        ' Config_VisaPaylink runs three levels: the header, then lines and sublines with literal
        ' captions, all passing True.
        tables.Add(1, "Config_VisaPaylink", Traducs.Traducs.Traduc(13715), "", True, True, True)
        tables.Add(2, "Config_VisaPayLink_HTTP_Lineas", "Líneas Configuración Pasarela de Pago", "", True, True, True)
        tables.Add(3, "Config_Visa_PinPad_SubLineas", "SubLíneas Configuración Pasarela de Pago", "", True, True, True)
        tables.Add(1, "ExportacionInstantaneaTickets", Traducs.Traducs.Traduc(13716), "", True, True, True)
        tables.Add(1, "Plantilla_ArtBal", Traducs.Traducs.Traduc(13717), "", True, True, True)
        ' Plantillas_PedCentral mirrors PedidosCentral with its own header and lines.
        tables.Add(1, "Plantillas_PedCentral_Cabecera", Traducs.Traducs.Traduc(13780), "", True, True, True)
        tables.Add(2, "Plantillas_PedCentral_Lineas", Traducs.Traducs.Traduc(13781), "", True, True, True)
        tables.Add(1, "Control_PGC", Traducs.Traducs.Traduc(14107), "", True, True, True)

        tables.Add(1, "Comentarios_Abonos_Anulaciones", Traducs.Traducs.Traduc(14108), "", True, True, True)
        tables.Add(1, "PreciosProgramados_Cabecera", Traducs.Traducs.Traduc(14109), "", True, True, True)
        tables.Add(2, "PreciosProgramados_Lineas", Traducs.Traducs.Traduc(14110), "", True, True, True)
        tables.Add(1, "Config_Jalterix", Traducs.Traducs.Traduc(14111), "", True, True, True)
        tables.Add(1, "Config_SegurWifi", Traducs.Traducs.Traduc(14328), "", True, True, True)
        tables.Add(1, "Perfil_DeEmpaquetado", Traducs.Traducs.Traduc(14329), "", True, True, True)
        ' BalanzasAutoventa has one line row, and Historico_BalanzasEmpaquetado after it is a
        ' separate level-1 row.
        tables.Add(1, "BalanzasAutoventa", Traducs.Traducs.Traduc(14330), "", True, True, True)
        tables.Add(2, "BalanzasAutoventa_Lineas", Traducs.Traducs.Traduc(14331), "", True, True, True)

        tables.Add(1, "Historico_BalanzasEmpaquetado", Traducs.Traducs.Traduc(14332), "", True, True, True)
        ' Idiomas and Articulos_Idiomas_Cabecera are separate level-1 rows, and only the latter
        ' has lines.
        tables.Add(1, "Idiomas", Traducs.Traducs.Traduc(14807), "", True, True, True)
        tables.Add(1, "Articulos_Idiomas_Cabecera", Traducs.Traducs.Traduc(14808), "", True, True, True)
        tables.Add(2, "Articulos_Idiomas_Lineas", Traducs.Traducs.Traduc(14804), "", True, True, True)

        tables.Add(1, "DepartamentosTerminales_Cabecera", Traducs.Traducs.Traduc(14810), "", True, True, True)
        tables.Add(2, "DepartamentosTerminales_Lineas", Traducs.Traducs.Traduc(14806), "", True, True, True)

        tables.Add(1, "Sugerencias", Traducs.Traducs.Traduc(14811), "", True, True, True)
        tables.Add(2, "Sugerencias_Articulos", Traducs.Traducs.Traduc(14812), "", True, True, True)

        tables.Add(1, "Capturador_Configuracion", Traducs.Traducs.Traduc(14813), "", True, True, True)
        tables.Add(1, "Config_RGM", Traducs.Traducs.Traduc(14814), "", True, True, True)
        tables.Add(1, "Stock_Utilidades", Traducs.Traducs.Traduc(14815), "", True, True, True)

        ' The _SEPA rows repeat the Remesas structure and its abnm gate, and they reuse captions
        ' 10677 and 10678 for their lines and sublines.
        tables.Add(1, "Remesas_Cabecera_SEPA", Traducs.Traducs.Traduc(15091), "", AppConfiguration.abnm(), True, True)
        tables.Add(2, "Remesas_Lineas_SEPA", Traducs.Traducs.Traduc(10677), "", AppConfiguration.abnm(), True, True)
        tables.Add(3, "Remesas_SubLineas_SEPA", Traducs.Traducs.Traduc(10678), "", AppConfiguration.abnm(), True, True)

        ' Puntos_ManualesSDO is abnk-gated, while Puntos_Manuales passes True.
        tables.Add(1, "Puntos_ManualesSDO", Traducs.Traducs.Traduc(15094), "", AppConfiguration.abnk(), True, True)
        ' Avisos_Cocina uses hospitality, while the Config_Vending rows after it use abnz alone.
        tables.Add(1, "Avisos_Cocina", Traducs.Traducs.Traduc(15382), "", hospitality, True, True)
        tables.Add(1, "Config_Vending", Traducs.Traducs.Traduc(15383), "", AppConfiguration.abnz(), True, True)
        tables.Add(2, "Config_Vending_Lineas", Traducs.Traducs.Traduc(15615), "", AppConfiguration.abnz(), True, True)
        tables.Add(2, "Config_Vending_FondoPantalla", Traducs.Traducs.Traduc(22849), "", AppConfiguration.abnz(), True, True)

        ' packs is False whenever aboe or the package feature is on. DefinicionPacks then follows
        ' Comandas_Packs and Documentos_Packs, which use the same flag.
        tables.Add(1, "DefinicionPacks", Traducs.Traducs.Traduc(15384), "", packs, True, True)
        tables.Add(2, "DefinicionPacks_Lineas", Traducs.Traducs.Traduc(15385), "", packs, True, True)
        ' Perfil_Suplementos passes True throughout, unlike Articulos_PerfilSuplementos, which
        ' passes hospitality.
        tables.Add(1, "Perfil_Suplementos_Cabecera", Traducs.Traducs.Traduc(15616), "", True, True, True)
        tables.Add(2, "Perfil_Suplementos_Lineas", Traducs.Traducs.Traduc(15617), "", True, True, True)
        tables.Add(2, "Perfil_Suplementos_Idiomas", "Líneas Perfil Idiomas", "", True, True, True)
        ' TraducVending is level 1 and abnz-gated, so it is not a child of the Config_Vending
        ' group.
        tables.Add(1, "TraducVending", Traducs.Traducs.Traduc(15618), "", AppConfiguration.abnz(), True, True)
        tables.Add(1, "Config_SuTurno", Traducs.Traducs.Traduc(15833), "", True, True, True)
        ' Config_ContadorInformes and ContadorInformes_Dias are both level 1, so the Dias table is
        ' not nested under the configuration row.
        tables.Add(1, "Config_ContadorInformes", Traducs.Traducs.Traduc(15834), "", True, True, True)
        tables.Add(1, "ContadorInformes_Dias", Traducs.Traducs.Traduc(15835), "", True, True, True)
        ' This row passes hospitality, while Articulos_Alergias_CartaElectronica_Lineas earlier
        ' uses abnz alone. With only abod set, this row is on and that one is off.
        tables.Add(1, "CartaElectronica_Alergias", "(185)-Alergias", "", hospitality, True, True) ''Alergias
        tables.Add(2, "Alergias_Lineas_Idiomas", Traducs.Traducs.Traduc(15891), "", hospitality, True, True)  ''Alergias
        ' This level-1 row and its two children pass hospitality, and the last child has a literal
        ' caption.
        tables.Add(1, "Config_Jalsavelnda", Traducs.Traducs.Traduc(15892), "", hospitality, True, True)
        tables.Add(2, "Config_Jalsavelnda_Lineas", Traducs.Traducs.Traduc(15893), "", hospitality, True, True)
        tables.Add(2, "Config_Jalsavelnda_Precios", "Salones Configuración Jalsavelnda", "", hospitality, True, True)
        ' The Config_Reservas and EncargosRapidos groups use abnz alone.
        tables.Add(1, "Config_Reservas_Cabecera", Traducs.Traducs.Traduc(15972), "", AppConfiguration.abnz(), True, True)
        tables.Add(2, "Config_Reservas_Lineas", Traducs.Traducs.Traduc(15973), "", AppConfiguration.abnz(), True, True)
        tables.Add(1, "EncargosRapidos_Cabecera", Traducs.Traducs.Traduc(15974), "", AppConfiguration.abnz(), True, True)
        tables.Add(2, "EncargosRapidos_Lineas", Traducs.Traducs.Traduc(15975), "", AppConfiguration.abnz(), True, True)
        ' This row passes hospitality, unlike the abnz rows just above it.
        tables.Add(1, "Jalsavelnda_Mensajes", Traducs.Traducs.Traduc(15976), "", hospitality, True, True)
        tables.Add(1, "Config_NoMasTickets", Traducs.Traducs.Traduc(15977), "", True, True, True)
        ' From here on, many captions are a literal "(NNN)-" prefix joined to a translated text.
        ' The prefix is part of the caption string handed to Add, and is not derived from the
        ' level or the order of the rows.
        tables.Add(1, "Config_CajonEspecial", "(191)-" & Traducs.Traducs.Traduc(15845), "", True, True, True)
        ' Only the header carries the "(192)-" prefix, and its level-2 row uses the bare Traduc
        ' text.
        tables.Add(1, "BotoneraTPV_TeclasProgramadas_Cabecera", "(192)-" & Traducs.Traducs.Traduc(16076), "", True, True, True)
        tables.Add(2, "BotoneraTPV_TeclasProgramadas_Lineas", Traducs.Traducs.Traduc(16077), "", True, True, True)
        ' This caption is entirely literal, prefix included, so none of it changes with the
        ' language.
        tables.Add(1, "Config_WebLink", "(193)-(Interno) Configuración WebLink", "", True, True, True)
        tables.Add(2, "Config_WebLink_Lineas", Traducs.Traducs.Traduc(16213), "", True, True, True)
        tables.Add(3, "Config_WebLink_Sublineas", Traducs.Traducs.Traduc(16220), "", True, True, True)
        ' Almacenes_Virtuales has two level-2 rows, and Control_AlmacenVirtual after it is a
        ' separate level-1 group.
        tables.Add(1, "Almacenes_Virtuales", "(194)-" & Traducs.Traducs.Traduc(16206), "", True, True, True)
        tables.Add(2, "Almacenes_Virtuales_Articulos", Traducs.Traducs.Traduc(16207), "", True, True, True)
        tables.Add(2, "Almacenes_Virtuales_Terminales", Traducs.Traducs.Traduc(16208), "", True, True, True)
        tables.Add(1, "Control_AlmacenVirtual", "(195)-" & Traducs.Traducs.Traduc(16209), "", True, True, True)
        tables.Add(2, "Control_AlmacenVirtual_Lineas", Traducs.Traducs.Traduc(16210), "", True, True, True)
        tables.Add(1, "HistoricoTraspasosMesas", "(196)-" & Traducs.Traducs.Traduc(16211), "", True, True, True) '' Histórico traspasos de mesas
        tables.Add(1, "Config_HandyTablet", "(197)-" & Traducs.Traducs.Traduc(16212), "", True, True, True)  ''Configuración Especial Handy tablet 
        tables.Add(1, "Historico_Control_Presencia", "(198)-" & Traducs.Traducs.Traduc(16284), "P", True, True, True)  ''Histórico de control de presencia  
        tables.Add(1, "TablaTransacciones", "(199)-" & Traducs.Traducs.Traduc(16288), "", True, True, True)
        ' This row passes hospitality, while the prefixed rows on either side of it pass True.
        tables.Add(1, "TraducJalsavelnda", "(200)-Traducciones Jalsavelnda", "", hospitality, True, True)
        tables.Add(1, "Config_Lapsopay", "(201)-Configuración Lapsopay", "", True, True, True)
        tables.Add(1, "Config_Wifisafe", "(202)-Configuración 4ipnet", "", True, True, True)
        ' ColoresTPV builds its caption from a prefix and Traduc, while its level-2 row uses a
        ' literal caption.
        tables.Add(1, "ColoresTPV", "(205)-" & Traducs.Traducs.Traduc(20421), "", True, True, True)
        tables.Add(2, "ColoresTpv_Lineas", "Perfil Colores TVP Líneas", "", True, True, True)
        tables.Add(1, "Config_InformeEmailPersonalizadoCierre", "(206)-" & Traducs.Traducs.Traduc(20348), "", True, True, True)
        tables.Add(1, "Perfil_FastFood_Cabecera", "(207)-" & Traducs.Traducs.Traduc(20346), "", True, True, True)
        tables.Add(2, "Perfil_FastFood_Lineas", Traducs.Traducs.Traduc(20347), "", True, True, True)
        tables.Add(1, "Android_Perfiles_Colores", "(208)-" & Traducs.Traducs.Traduc(20419), "", True, True, True)
        tables.Add(2, "Android_Perfiles_Colores_Lineas", Traducs.Traducs.Traduc(20420), "", True, True, True)
        tables.Add(1, "ParametrosCompraVenta", "(209)-" & Traducs.Traducs.Traduc(20418), "", True, True, True)
        ' ReservasCalendario, Reservas_Hosteleria and PerfilReservas all use abnz alone.
        tables.Add(1, "ReservasCalendario_Cabecera", "(210)-Reservas Calendario", "", AppConfiguration.abnz(), True, True)
        tables.Add(2, "ReservasCalendario_Lineas", "Reservas Calendario Líneas", "", AppConfiguration.abnz(), True, True)
        tables.Add(1, "Reservas_Hosteleria", "(211)-Reservas Rápidas", "", AppConfiguration.abnz(), True, True)
        tables.Add(1, "PerfilReservas_Cabecera", "(212)-Perfil Reservas Rápidas", "", AppConfiguration.abnz(), True, True)
        tables.Add(2, "PerfilReservas_Lineas", "Perfil Reservas Líneas", "", AppConfiguration.abnz(), True, True)
        ' These two level-1 rows have literal captions and pass True.
        tables.Add(1, "MotivosModificacion_ControlPresencia", "(213)-Motivos Modificación Control Presencia", "", True, True, True)
        tables.Add(1, "DatosEmpresa_ControlPresencia", "(214)-Datos Empresa Control Presencia", "", True, True, True)
        ' Config_GIR heads three level-2 rows. The level-3 Terminales row sits under
        ' RestauranteID, and Config_GIR_TipoVenta returns to level 2 under Config_GIR.
        tables.Add(1, "Config_GIR", "(215)-Business Intelligence", "", True, True, True)
        tables.Add(2, "Config_GIR_FormasPago", "Business Intelligence Formas de Pago", "", True, True, True)
        tables.Add(2, "Config_GIR_RestauranteID", "Business Intelligence Restaurantes", "", True, True, True)
        tables.Add(3, "Config_GIR_RestauranteID_Terminales", "Business Intelligence Terminales", "", True, True, True)
        tables.Add(2, "Config_GIR_TipoVenta", "Business Intelligence Tipo Venta", "", True, True, True)

        tables.Add(1, "Config_Recever", "(216)-Configuración Recever", "", True, True, True)
        tables.Add(1, "Config_Sinqro", "(217)-(Interno) Configuración Sinqro", "", True, True, True)

        ' This template header has one line row with a literal caption.
        tables.Add(1, "PlantillaEnvioCabecera", "(218)-Plantilla de Envío (Sincronización)", "", True, True, True)
        tables.Add(2, "PlantillaEnvioLineas", "Plantilla de Envío Líneas", "", True, True, True)

        ' Config_WebService starts a chain through levels 1 to 4, and each row in it has a literal
        ' caption and True in all three positions.
        tables.Add(1, "Config_WebService", "(219)-Configuración Servicios Web", "", True, True, True)
        tables.Add(2, "Config_WebService_Servidores", "Configuración Servicios Web (Servidores)", "", True, True, True)
        tables.Add(3, "Config_WebService_Usuarios", "Configuración Servicios Web (Usuarios)", "", True, True, True)
        ' This is the only level-4 row outside the document-line groups. It sits under
        ' Config_WebService_Usuarios.
        tables.Add(4, "Config_WebService_Comandos", "Configuración Servicios Web (Comandos)", "", True, True, True)

        ' The "(221)-" prefix falls between "(219)-" and "(223)-". The "(222)-" and "(224)-"
        ' captions belong to rows in the sales block, so the numbering runs across both parts.
        tables.Add(1, "SignaturaDigital", "(221)-Firma Digital", "", True, True, True)

        ' This row and its two level-2 rows pass hospitality, while TraducCustomerAndFood after
        ' them is level 1 and passes True.
        tables.Add(1, "Config_SyleNex", "(223)-Configuración SyleNex", "", hospitality, True, True)
        tables.Add(2, "Config_SyleNex_Idiomas", "Idiomas Configuración SyleNex", "", hospitality, True, True)
        tables.Add(2, "Config_Sylenex_Precios", "Salones Configuración SyleNex", "", hospitality, True, True)
        tables.Add(1, "TraducCustomerAndFood", "(225)-Literales SyleNex", "", True, True, True)

        ' This configuration row passes hospitality.
        tables.Add(1, "Config_Gstock", "(226)-Configuración Gstock", "", hospitality, True, True)

        ' From here on the captions are all literal text with no Traduc call, so these rows keep
        ' the same captions in every language.
        tables.Add(1, "Config_CoverManager", "(227)-Configuración Cover Manager", "", True, True, True)
        tables.Add(1, "Config_SubscripcionesExtendidas", "(228)-Configuración Subs. Extendidas", "", True, True, True)
        tables.Add(1, "Config_Zerosix", "(229)-Configuración Zerosix", "", True, True, True)
        tables.Add(1, "PerfilInformes_Cabecera", "(230)-Perfil Informes", "", True, True, True)
        tables.Add(2, "PerfilInformes_Lineas", "Perfil Informes Líneas", "", True, True, True)
        ' Reservas_Rapidas uses abnz alone, like the other reservation rows in this range.
        tables.Add(1, "Reservas_Rapidas", "(231)-Lista de Espera", "", AppConfiguration.abnz(), True, True)

        ' The PlantillasRecurrentes rows are abnm-gated and are the last abnm rows in the set.
        tables.Add(1, "PlantillasRecurrentes_Cabecera", "(232)-Plantillas Recurrentes", "", AppConfiguration.abnm(), True, True)
        tables.Add(2, "PlantillasRecurrentes_Lineas", "Líneas Plantillas Recurrentes", "", AppConfiguration.abnm(), True, True)

        ' Gastos and Tipos_Gastos are separate level-1 groups, and MediosDePagos between them is
        ' also level 1.
        tables.Add(1, "Gastos_Cabecera", "(233)-Gastos", "", True, True, True)
        tables.Add(2, "Gastos_Lineas", "Líneas de Gastos", "", True, True, True)

        tables.Add(1, "MediosDePagos", "(234)-Medios de pago", "", True, True, True)

        tables.Add(1, "Tipos_Gastos", "(235)-Tipos de gastos", "", True, True, True)

        tables.Add(1, "Recommendations_Ig", "(236)-Recomendador PLus", "", True, True, True)
        ' The Transferencias_ header and its lines pass True, unlike the abnm-gated Remesas_ SEPA
        ' rows.
        tables.Add(1, "Transferencias_Cabecera_SEPA", "(237)-Transferencias", "", True, True, True)
        tables.Add(2, "Transferencias_Lineas_SEPA", "Líneas de transferencias", "", True, True, True)
        ' This is the only row added or left out by an If. Every other row is always passed to
        ' Add, with its module flag as an argument. When AppConfig.ept.atjs is False, no
        ' Config_ECI entry exists at all, rather than an entry carrying a False flag.
        If AppConfig.ept.atjs Then
            ' This row is level 1 with nothing nested under it, so leaving it out does not change
            ' the grouping of any other row.
            tables.Add(1, "Config_ECI", "(238)-Configuración Enlace Terminales ECI", "", True, True, True)
        End If
        tables.Add(1, "Config_Adhoc", "(239)-Configuración Adhoc", "", True, True, True)
        ' Config_AutoFactura has one level-2 row, and Consola_ErroresAutoFactura is a separate
        ' level-1 row.
        tables.Add(1, "Config_AutoFactura", "(240)-Configuración AutoFactura", "", True, True, True)
        tables.Add(2, "Config_AutoFactura_Terminales", "Líneas de Configuración AutoFactura", "", True, True, True)
        tables.Add(1, "Consola_ErroresAutoFactura", "(241)-Consola Errores AutoFactura", "", True, True, True)
        ' Config_CierresAutomaticos and HistoricoCierresAutomaticos_Cabecera are separate level-1
        ' rows, and only the history row has a line row.
        tables.Add(1, "Config_CierresAutomaticos", "(242)-Configuración Cierres Automáticos", "", True, True, True)
        tables.Add(1, "HistoricoCierresAutomaticos_Cabecera", "(243)-Histórico Cierres Automáticos", "", True, True, True)
        ' This is the last Add, so the vli call after it sees every row added on this call.
        tables.Add(2, "HistoricoCierresAutomaticos_Lineas", "Histórico Cierres Automáticos Líneas", "", True, True, True)


        ' This runs on every path, after the last row has been added, and it receives the fully
        ' built set. The False call above runs only when includeSalesTables is True, before any
        ' sales row exists.
        AppSettings.vli(tables, True)

        ' The caller gets the set built on this call. Nothing is kept in the class, so each call
        ' repeats all the flag reads and Traduc lookups.
        Return tables
    End Function

    ''' <summary>
    ''' ReadOnly stops the property from being pointed at another list, but the List itself can
    ''' still be changed. Any Add or Remove through this property changes the one shared instance
    ''' seen by every caller for the rest of the process.
    ''' </summary>
    Public Shared ReadOnly Property TableNames As List(Of String) = New List(Of String) From {"111-Lista de pedido de compra", "112-Lista de albaranes de Compra", "113-Lista de Facturas de Compra", "114-Lista de pedidos programados de venta", "115-Lista de albaranes de venta", "116-Lista de pedidos de venta",
                                             "117-Lista de presupuestos", "118-Lista de albaranes de traspaso", "119-Lista de remesas", "120-Lista de Facturas rectificativas", "121-Lista de Ventas",
                                             "122-Lista de Pedidos central", "123-Lista de Comandas", "124-Lista de Avisos de camarero", "125-Lista de Pedidos de Almacén", "126-Lista de Fabricaciones",
                                             "127-Lista de Encargos", "128-Lista de Pagos", "129-Lista de movimientos manuales de caja", "130-Lista de Apertura de las conexiones", "131-Lista de anulaciones",
                                             "132-Lista de movimientos de artículos", "133-Lista de Pedidos del Hotel", "134-Lista de control de material (hojas de ruta)", "135-Lista de control actividades y estado libre", "136-Arqueos de Caja",
                                             "137-Entregas en Meson", "138-Arqueo de Caja", "139-Lista de Baja Navegación", "140-Lista de Baja Control de temperatura", "141-Lista de Facturas Devueltas", "142-Lista de Stocks",
                                             "143-Lista de Traspasos de mesas", "144-Histórico de Control de presencia", "145-Lista de Cheques regalo", "146-Lista de Depósitos fijos", "147-Lista de Depósitos por Kilos",
                                             "148-Lista de recargas móvil", "149-Lista de tarjetas prepago", "150-Lista de control de vales", "151-Lista de vales entregados", "152-Lista de bonos entregados", "153-Lista de Preliquidaciones", "154-Lista de Vtos. Pdtes.", "155-Lista de Valoración de Stock",
                                             "156-Lista de resumen de ventas en el mostrador", "157-Lista de Pagos Pendientes al proveedor", "158-Registro de llamadas",
                        "159-Lista de Cobros Pendientes",
                        "160-Lista de Cheques Devueltos de Cliente",
                        "161-Lista de Reservas Restaurantes",
                        "162-Lista de Bonos del Cliente",
                        "163-Lista de, Lista de Vales Pendientes",
                        "164-Lista de Treintena de Ventas",
                        "165-Lista de Valoración de Stocks por Lotes"
                        }


End Class
