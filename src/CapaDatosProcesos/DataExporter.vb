Imports Traducs.Traducs

Partial Public Class DataExporter
    Inherits ComponentBase

#Region "Función de Envío de Información"

    ''' <summary>
    ''' Options chosen for one package. Each member has an explicit number, so declaration order
    ''' means nothing: Zonas (28) sits among the teens and Temporadas (47) sits before TipoEmpleado
    ''' (45). Keep every existing number unchanged and give new members numbers that are not already
    ''' taken.
    ''' </summary>
    Public Enum enumSeleccionOpcionesEnvio
        ''' <summary>
        ''' Contains compares enum values by their number, not by name. A list built by casting
        ''' integers to this enum matches these numbers, so renaming a member is harmless but
        ''' renumbering one changes which section an incoming value selects.
        ''' </summary>
        Iva = 0
        FormasPago = 1
        Poblaciones = 2
        Salones = 3
        Clientes = 4
        Empleados = 5
        Turnos = 6
        Articulos = 7
        Departamentos = 8
        Perfiles = 9
        Comentarios = 10
        PerfilesComentarios = 11
        Menus = 12
        Fastfoods = 13
        Maxipantallas = 14
        FamSubfam = 15
        Proveedores = 16
        Botonera = 17
        Calles = 18
        ''' <summary>
        ''' Declared here but numbered 28, after Tipos_Remesas (27). Only the explicit value
        ''' identifies it.
        ''' </summary>
        Zonas = 28
        Agencias_Transporte = 19
        Marcas = 20
        MedioDeCobros = 21
        Representantes = 22
        Series = 23
        Tarifas = 24
        Tipos_Articulos = 25
        Tipos_Clientes = 26
        Tipos_Remesas = 27
        Zonas_Facturacion = 29
        ''' <summary>
        ''' ArticulosReducido only changes how the item section is built. On its own, with Articulos
        ''' absent, it still produces the item section, through ArticulosEnDataTables_Reducido.
        ''' </summary>
        ArticulosReducido = 30

        ''' <summary>
        ''' Art_Alternativos through Art_Tarifas, together with Art_Alergenos (60), are read only by
        ''' ArticulosEnDataTables_Reducido. The full item export adds every line table whether or
        ''' not these options are present.
        ''' </summary>
        Art_Alternativos = 31
        Art_Coeficientes = 32
        Art_Escandallos = 33
        Art_PreciosPactados = 34
        Art_Stock = 35
        Art_Tarifas = 36

        ''' <summary>
        ''' PerfilesReducido does nothing unless Perfiles is also chosen. It is passed to
        ''' PerfilesEnDataTables as the Reducido flag, which leaves the profile article table out.
        ''' </summary>
        PerfilesReducido = 37
        RelacionesPublicas = 38
        Bonos = 39
        Planning = 40
        Tratamientos = 41
        FichaSalud = 42
        ArticulosBorrados = 43
        ''' <summary>
        ''' ArticulosAlterBorrados is numbered 48, apart from ArticulosBorrados (43).
        ''' ArticulosBorradosEnDataTables tests both, and only after an item export has succeeded.
        ''' </summary>
        ArticulosAlterBorrados = 48

        PlantillaTyC = 44
        Temporadas = 47
        TipoEmpleado = 45
        Plantillas_PedAlba = 46

        Fabricacion = 49
        PreciosProgramados = 50
        SugerenciasHandys = 51
        IdiomasDocDefinicion = 52
        ArticulosIdiomas = 53

        Packs = 54
        ''' <summary>
        ''' The numbers go from 54 straight to 56, so no member has the value 55.
        ''' </summary>
        PerfilesDeSuplementos = 56
        Alergenos = 57
        PerfilesDeColores = 58

        ''' <summary>
        ''' PerfilesSincronizacionPorTerminal, like PerfilesReducido, is only a flag for
        ''' PerfilesEnDataTables. It adds each terminal's profile to the profile codes when Perfiles
        ''' is chosen.
        ''' </summary>
        PerfilesSincronizacionPorTerminal = 59

        ''' <summary>
        ''' Art_Alergenos belongs with the Art_* group (31–36) even though its number comes last. It
        ''' adds dtArticulosAlergias to the reduced item export.
        ''' </summary>
        Art_Alergenos = 60

    End Enum


    ''' <summary>
    ''' The constructor has no body. Every table field below is created empty by its own initializer
    ''' when an instance is built, so each DataExporter starts with its own set of tables.
    ''' </summary>
    Sub New()
    End Sub

    ''' <summary>
    ''' Each field holds one typed table, and ReadOnly fixes only the reference. The same table
    ''' objects are what the package receives, either from the CrearInfoPaquete calls or from
    ''' DsSincronizar.Tables.Add in LlenarPorCodigos. A DataTable can belong to one DataSet at a
    ''' time, so a table added here cannot also be added to a second DataSet.
    ''' </summary>
    Private ReadOnly dtIva As New CapaDatos.DsIva.IvaDataTable
    Private ReadOnly dtFormasDePago As New CapaDatos.DsFormasDePago.FormasDePagoDataTable
    Private ReadOnly dtPoblaciones As New CapaDatos.DsPoblaciones.PoblacionesDataTable
    Private ReadOnly dtSalones As New CapaDatos.DsSalones.SalonesDataTable
    ''' <summary>
    ''' The five Salones child tables are only ever sent together with dtSalones, in the single list
    ''' built for the Salones option.
    ''' </summary>
    Private ReadOnly dtSalonesAperturaPax As New CapaDatos.DsSalones.SalonesAperturaPaxDataTable
    Private ReadOnly dtSalonesPlusApertura As New CapaDatos.DsSalones.SalonesPlusAperturaDataTable
    Private ReadOnly dtSalonesTipoPrecio As New CapaDatos.DsSalones.SalonesTipoPrecioDataTable
    Private ReadOnly dtSalonesNiveles As New CapaDatos.DsSalones.SalonesNivelesDataTable
    Private ReadOnly dtSalonesRangoMesas As New CapaDatos.DsSalones.SalonesRangoMesasDataTable
    Private ReadOnly dtClientes As New CapaDatos.DsClientes.ClientesDataTable
    Private ReadOnly dtClienteEmpleados As New CapaDatos.DsClientes.Cliente_EmpleadosDataTable
    Private ReadOnly dtClientesDelegaciones As New CapaDatos.DsClientes.Clientes_DelegacionesDataTable
    Private ReadOnly dtClientesPersonasContacto As New CapaDatos.DsClientes.Clientes_PersonasContactoDataTable
    Private ReadOnly dtClientesPreciosPactadosArticulos As New CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosDataTable
    ''' <summary>
    ''' dtClientesSDO comes from a separate typed dataset, but it still travels in the one customer
    ''' list built by ClientesEnDataTables.
    ''' </summary>
    Private ReadOnly dtClientesSDO As New CapaDatos.DsClientesSDO.Clientes_SDODataTable
    Private ReadOnly dtCamareros As New CapaDatos.DsCamareros.CamarerosDataTable
    Private ReadOnly dtCamarerosAccesoInformes As New CapaDatos.DsCamareros.Camareros_AccesoInformesDataTable
    Private ReadOnly dtTurnos As New CapaDatos.DsTurnos.TurnosDataTable
    Private ReadOnly dtArticulos As New CapaDatos.DsArticulos.ArticulosDataTable
    Private ReadOnly dtArticulosEscandallos As New CapaDatos.DsArticulos.Articulos_EscandallosDataTable
    Private ReadOnly dtArticulosStock As New CapaDatos.DsArticulos.Articulos_StockDataTable
    Private ReadOnly dtArticulosAlternativos As New CapaDatos.DsArticulos.Articulos_AlternativosDataTable
    Private ReadOnly dtArticulosCoeficientes As New CapaDatos.DsArticulos.Articulos_CoeficientesDataTable
    Private ReadOnly dtArticulosPreciosPactados As New CapaDatos.DsArticulos.Articulos_PreciosPactadosDataTable
    Private ReadOnly dtArticulosTarifasFactur As New CapaDatos.DsArticulos.Articulos_TarifasFacturDataTable
    ''' <summary>
    ''' The three TyC article tables appear only in the full item list. The reduced item export
    ''' never includes them.
    ''' </summary>
    Private ReadOnly dtArticulosTyC As New CapaDatos.DsArticulos.Articulos_TyCDataTable
    Private ReadOnly dtArticulosTyCDefinicion As New CapaDatos.DsArticulos.Articulos_TyC_DefinicionDataTable
    Private ReadOnly dtArticulosTyCStock As New CapaDatos.DsArticulos.Articulos_TyC_StockDataTable
    Private ReadOnly dtDepartamentos As New CapaDatos.DsDepartamentos.DepartamentosDataTable
    Private ReadOnly dtDepartamentosAsociados As New CapaDatos.DsDepartamentos.DepartamentosAsociadosDataTable
    Private ReadOnly dtDepartamentosIdiomasVending As New CapaDatos.DsDepartamentos.Departamentos_Idiomas_VendingDataTable
    Private ReadOnly dtArticulosPerfil As New CapaDatos.DsArticulosPerfiles.Articulos_PerfilDataTable
    ''' <summary>
    ''' These three profile tables and dtArticulosPerfil are filled by LlenarPorCodigos, which
    ''' filters on a profile column. They are never passed to CrearInfoPaquete.
    ''' </summary>
    Private ReadOnly dtPerfilesTerminal As New CapaDatos.DsPerfilesArticulos.Perfiles_TerminalDataTable
    Private ReadOnly dtDepartamentosPerfiles As New CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesDataTable
    Private ReadOnly dtDepartamentosAsociadosPerfiles As New CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesDataTable
    Private ReadOnly dtComentarios As New CapaDatos.DsComentarios.ComentariosDataTable
    Private ReadOnly dtGrupoComentarios As New CapaDatos.DsGrupoComentarios.GrupoComentariosDataTable
    Private ReadOnly dtComentariosLineasIdiomas As New CapaDatos.DsComentarios.Comentarios_Lineas_IdiomasDataTable
    Private ReadOnly dtGrupoComentariosLineasIdiomas As New CapaDatos.DsGrupoComentarios.GrupoComentarios_Lineas_IdiomasDataTable
    Private ReadOnly dtPerfilesDeComentarios As New CapaDatos.DsPerfilesComentarios.PerfilesDeComentariosDataTable
    Private ReadOnly dtPerfilesDesgloseComentarios As New CapaDatos.DsPerfilesComentarios.PerfilesDesgloseComentariosDataTable
    Private ReadOnly dtPerfilesGrupoComentarios As New CapaDatos.DsPerfilesComentarios.PerfilesGrupoComentariosDataTable
    Private ReadOnly dtDefinicionMenu As New CapaDatos.DsDefinicionMenu.DefinicionMenuDataTable
    Private ReadOnly dtDefinicionMenuPlatos As New CapaDatos.DsDefinicionMenu.DefinicionMenu_PlatosDataTable
    Private ReadOnly dtGruposMenu As New CapaDatos.DsGruposMenu.GruposMenuDataTable
    Private ReadOnly dtDefinicionFastFood As New CapaDatos.DsFastFoods.DefinicionFastFoodDataTable
    Private ReadOnly dtDefinicionFastFoodLineas As New CapaDatos.DsFastFoods.DefinicionFastFood_LineasDataTable
    Private ReadOnly dtPerfilFastFoodCabecera As New CapaDatos.DsPerfilFastFood.Perfil_FastFood_CabeceraDataTable
    Private ReadOnly dtPerfilFastFoodLineas As New CapaDatos.DsPerfilFastFood.Perfil_FastFood_LineasDataTable
    Private ReadOnly dtMaxiPantallaCabecera As New CapaDatos.DsMaxiPantallas.MaxiPantalla_CabeceraDataTable
    Private ReadOnly dtMaxiPantallaPlus As New CapaDatos.DsMaxiPantallas.MaxiPantalla_PLUSDataTable
    ''' <summary>
    ''' Families, subfamilies, suppliers and the order templates come from CapaDatos_Stocks.
    ''' Families and subfamilies are sent through two separate CrearInfoPaquete calls.
    ''' </summary>
    Private ReadOnly dtFamilias As New CapaDatos_Stocks.DsFamilias.FamiliasDataTable
    Private ReadOnly dtSubFamilias As New CapaDatos_Stocks.DsSubFamilias.SubFamiliasDataTable
    Private ReadOnly dtProveedores As New CapaDatos_Stocks.DsProveedores.ProveedoresDataTable
    Private ReadOnly dtBotoneraCabecera As New CapaDatos.DsBotoneraTPV.BotoneraTPV_CabeceraDataTable
    Private ReadOnly dtBotonera As New CapaDatos.DsBotoneraTPV.BotoneraTPVDataTable
    Private ReadOnly dtBotoneraTeclasCabecera As New CapaDatos.DsBotoneraTPV.BotoneraTPV_TeclasProgramadas_CabeceraDataTable
    Private ReadOnly dtBotoneraTeclasLineas As New CapaDatos.DsBotoneraTPV.BotoneraTPV_TeclasProgramadas_LineasDataTable
    Private ReadOnly dtSeries As New CapaDatos.DsSeries.SeriesDataTable
    ''' <summary>
    ''' The CapaDatos_Gestion tables, plus dtSeries, go through CrearInfoPaqueteGestion. dtZonas is
    ''' from CapaDatos and goes through CrearInfoPaquete instead.
    ''' </summary>
    Private ReadOnly dtAgenciasTransporte As New CapaDatos_Gestion.DsAgenciasTransporte.Agencias_TransporteDataTable
    Private ReadOnly dtCalles As New CapaDatos.DsCalles.CallesDataTable
    Private ReadOnly dtMarcas As New CapaDatos_Gestion.DsMarcas.MarcasDataTable
    Private ReadOnly dtMedioDeCobros As New CapaDatos_Gestion.DsMedioDeCobros.MedioDeCobrosDataTable
    Private ReadOnly dtRepresentantes As New CapaDatos_Gestion.DsRepresentantes.RepresentantesDataTable
    Private ReadOnly dtTarifas As New CapaDatos_Gestion.DsTarifas.TarifasDataTable
    Private ReadOnly dtTiposArticulos As New CapaDatos_Gestion.DsTiposArticulos.Tipos_ArticulosDataTable
    Private ReadOnly dtTiposClientes As New CapaDatos_Gestion.DsTiposClientes.Tipos_ClientesDataTable
    Private ReadOnly dtTiposRemesas As New CapaDatos_Gestion.DsTiposRemesas.Tipos_RemesasDataTable
    Private ReadOnly dtZonas As New CapaDatos.DsZonas.ZonasDataTable
    Private ReadOnly dtZonasFacturacion As New CapaDatos_Gestion.DsZonasFacturacion.Zonas_FacturacionDataTable
    Private ReadOnly dtRelacionesPublicas As New CapaDatos.DsRelacionesPublicas.Relaciones_PublicasDataTable
    Private ReadOnly dtBonosCabecera As New CapaDatos.DsBonos.Bonos_CabeceraDataTable
    Private ReadOnly dtBonosLineas As New CapaDatos.DsBonos.Bonos_LineasDataTable
    Private ReadOnly dtTratamientos As New CapaDatos.DsTratamientos.TratamientosDataTable
    Private ReadOnly dtTratamientosLineas As New CapaDatos.DsTratamientos.Tratamientos_LineasDataTable
    Private ReadOnly dtFichaSaludCabecera As New CapaDatos.DsFichaSalud.FichaSalud_CabeceraDataTable
    Private ReadOnly dtFichaSaludPreguntas As New CapaDatos.DsFichaSalud.FichaSalud_PreguntasDataTable
    Private ReadOnly dtArticulosBorrados As New CapaDatos.DsArticulosBorrados.Articulos_BorradosDataTable
    Private ReadOnly dtArticulosAlterBorrados As New CapaDatos.DsArticulosAlterBorrados.ArticulosAlter_BorradosDataTable
    Private ReadOnly dtPlantillaTyCCabecera As New CapaDatos.DsPlantillas_TyC.Plantilla_TyC_CabeceraDataTable
    Private ReadOnly dtPlantillaTyCDimension1 As New CapaDatos.DsPlantillas_TyC.Plantilla_TyC_Lineas_Dimension1DataTable
    Private ReadOnly dtPlantillaTyCDimension2 As New CapaDatos.DsPlantillas_TyC.Plantilla_TyC_Lineas_Dimension2DataTable
    Private ReadOnly dtPlantillaTyCDimension3 As New CapaDatos.DsPlantillas_TyC.Plantilla_TyC_Lineas_Dimension3DataTable
    Private ReadOnly dtTemporadas As New CapaDatos.DsTemporadas.TemporadasDataTable
    Private ReadOnly dtTipoEmpleado As New CapaDatos.DsTipoEmpleado.TipoEmpleadoDataTable
    Private ReadOnly dtPlantillasPedAlbaCabecera As New CapaDatos_Stocks.DsPlantillasPedAlba.Plantillas_PedAlba_CabeceraDataTable
    Private ReadOnly dtPlantillasPedAlbaLineas As New CapaDatos_Stocks.DsPlantillasPedAlba.Plantillas_PedAlba_LineasDataTable
    ''' <summary>
    ''' Both scheduled-price tables are added to DsSincronizar directly before they are filled. The
    ''' Contains test in LlenarPorCodigos is what stops them from being added a second time.
    ''' </summary>
    Private ReadOnly dtPreciosProgramadosCabecera As New CapaDatos.DsPreciosProgramados.PreciosProgramados_CabeceraDataTable
    Private ReadOnly dtPreciosProgramadosLineas As New CapaDatos.DsPreciosProgramados.PreciosProgramados_LineasDataTable
    Private ReadOnly dtSugerencias As New CapaDatos.DsSugerencias.SugerenciasDataTable
    Private ReadOnly dtSugerenciasArticulos As New CapaDatos.DsSugerencias.Sugerencias_ArticulosDataTable
    Private ReadOnly dtIdiomas As New CapaDatos.DsIdiomas.IdiomasDataTable
    Private ReadOnly dtArticulosIdiomasCabecera As New CapaDatos.DsArticulosIdiomas.Articulos_Idiomas_CabeceraDataTable
    Private ReadOnly dtArticulosIdiomasLineas As New CapaDatos.DsArticulosIdiomas.Articulos_Idiomas_LineasDataTable

    Private ReadOnly dtDefinicionPacks As New CapaDatos.DsDefinicionPacks.DefinicionPacksDataTable
    Private ReadOnly dtDefinicionPacksLineas As New CapaDatos.DsDefinicionPacks.DefinicionPacks_LineasDataTable

    Private ReadOnly dtPerfilSuplementosCabecera As New CapaDatos.DsPerfil_Suplementos.Perfil_Suplementos_CabeceraDataTable
    Private ReadOnly dtPerfilSuplementosLineas As New CapaDatos.DsPerfil_Suplementos.Perfil_Suplementos_LineasDataTable

    Private ReadOnly dtAlergias As New CapaDatos.DsCartaElectronica_Alergias.CartaElectronica_AlergiasDataTable
    Private ReadOnly dtAlergiasLineasIdiomas As New CapaDatos.DsCartaElectronica_Alergias.Alergias_Lineas_IdiomasDataTable
    ''' <summary>
    ''' dtArticulosAlergias is declared with the allergen tables but belongs to DsArticulos. It is
    ''' sent inside the item section, not the Alergenos section.
    ''' </summary>
    Private ReadOnly dtArticulosAlergias As New CapaDatos.DsArticulos.Articulos_AlergiasDataTable


    ''' <summary>
    ''' Colour profile header and lines, sent together under the PerfilesDeColores option.
    ''' </summary>
    Private ReadOnly dtColoresTpv As New CapaDatos.DsColoresTpv.ColoresTpvDataTable
    Private ReadOnly dtColoresTpvLineas As New CapaDatos.DsColoresTpv.ColoresTpv_LineasDataTable

    ''' <summary>
    ''' Builds the package from the options in ListaDeOpciones and returns empty text on success or
    ''' a translated message on the first failure. Sections always run in the order written below,
    ''' whatever order the list has. Each section runs at most once because only Contains is tested,
    ''' so duplicate options change nothing. ListaDeOpciones must not be Nothing. A failure returns
    ''' at once without undoing anything, so sections added earlier stay in DsSincronizar.
    ''' </summary>
    Public Function ExportSelectedTables(ListaDeOpciones As List(Of enumSeleccionOpcionesEnvio), ListaRutasFotografias As DataTable, ByVal Comentario As String,
                                                ListasPreciosASincr As Decimal(), ListaPreciosProgramadosASinc As Decimal()) As String

        ' The label for this section comes from the configured short tax name, not from a
        ' translation.
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Iva) Then CrearInfoPaquete(dtIva, AppState.GeneralParams.Nombre_Impuesto_Corto)
        ' From here on each section label is a translated text looked up by number. Sections with
        ' one table pass the table itself, and sections with several pass a List.
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.FormasPago) Then CrearInfoPaquete(dtFormasDePago, Traduc(1426))
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Poblaciones) Then CrearInfoPaquete(dtPoblaciones, Traduc(1901))
        ' Each list is passed to CrearInfoPaquete in the order the tables are added, so reordering
        ' these Add calls changes what that method receives.
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Salones) Then
            Dim tablasSalones As New List(Of DataTable)
            tablasSalones.Add(dtSalones)
            tablasSalones.Add(dtSalonesAperturaPax)
            tablasSalones.Add(dtSalonesPlusApertura)
            tablasSalones.Add(dtSalonesTipoPrecio)
            tablasSalones.Add(dtSalonesNiveles)
            tablasSalones.Add(dtSalonesRangoMesas)
            ' The six Salones tables share one label for the whole list.
            CrearInfoPaquete(tablasSalones, Traduc(1904))
        End If

        ' The customer section builds its own table list inside ClientesEnDataTables and labels it
        ' with dtClientes.TableName rather than a translation.
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Clientes) Then ClientesEnDataTables()
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Empleados) Then
            Dim TablasEmpleados As New List(Of DataTable)
            TablasEmpleados.Add(dtCamareros)
            TablasEmpleados.Add(dtCamarerosAccesoInformes)
            ' dtCamareros goes ahead of dtCamarerosAccesoInformes in the list handed over for the
            ' Empleados section.
            CrearInfoPaquete(TablasEmpleados, Traduc(988))
        End If
        ' Turnos is the last section that runs before the item test. Sections added up to this
        ' point stay in the package even if the item export then fails.
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Turnos) Then CrearInfoPaquete(dtTurnos, Traduc(1914))

        ' The export calls sit inside the conditions and rely on AndAlso short-circuiting. The
        ' full item export runs only when Articulos is chosen and ArticulosReducido is not. When
        ' ArticulosReducido is chosen, only the reduced export runs, even if Articulos is also
        ' chosen. Both failures return the same message. Moving an export call ahead of its
        ' Contains test would run it for packages that never asked for items.
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Articulos) AndAlso
           Not ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.ArticulosReducido) AndAlso
           Not ArticulosEnDataTables(ListaDeOpciones) Then
            ' For example, the list {Articulos, Departamentos} runs the full export. If that
            ' export fails, this returns at once, so Departamentos and every later section are
            ' never added.
            Return Traduc(7542)
        ElseIf ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.ArticulosReducido) AndAlso
               Not ArticulosEnDataTables_Reducido(ListaDeOpciones) Then
            ' For example, the list {Articulos, ArticulosReducido, Art_Stock} makes the first test
            ' false at its second term. This branch then exports dtArticulos and dtArticulosStock
            ' only, and a failure lands here.
            Return Traduc(7542)
        Else

            ' Everything from here on, including photos and the comment, runs only if no item
            ' export failed.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Departamentos) Then
                ' Departments, their associated departments and the vending language lines are
                ' sent as one section.
                Dim TablasDepartamentos As New List(Of DataTable)
                TablasDepartamentos.Add(dtDepartamentos)
                TablasDepartamentos.Add(dtDepartamentosAsociados)
                TablasDepartamentos.Add(dtDepartamentosIdiomasVending)
                CrearInfoPaquete(TablasDepartamentos, Traduc(242))
            End If

            ' PerfilesEnDataTables runs only when Perfiles is chosen. PerfilesReducido and
            ' PerfilesSincronizacionPorTerminal are passed in as flags and do nothing on their
            ' own. ListasPreciosASincr is used only here.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Perfiles) AndAlso
               Not PerfilesEnDataTables(ListasPreciosASincr, ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.PerfilesReducido), ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.PerfilesSincronizacionPorTerminal)) Then
                ' This error return happens after any departments section has already been added,
                ' and it stops scheduled prices and everything after them.
                Return Traduc(7547)
            End If

            ' The two tables are added to DsSincronizar before PreciosProgramadosEnDataTables runs.
            ' If that call fails, the tables are already in the package when the error is
            ' returned. ListaPreciosProgramadosASinc is used only here.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.PreciosProgramados) Then
                ' These tables are added before they hold rows. LlenarPorCodigos fills the same
                ' objects later, so the package sees those rows without the tables being added
                ' again.
                DsSincronizar.Tables.Add(dtPreciosProgramadosCabecera)
                DsSincronizar.Tables.Add(dtPreciosProgramadosLineas)

                ' Both tables are filtered by the codes in ListaPreciosProgramadosASinc. Nothing
                ' or an empty array loads every row.
                If Not PreciosProgramadosEnDataTables(ListaPreciosProgramadosASinc) Then
                    Return Traduc(14084)
                End If

            End If

            ' Group comments and their language lines go ahead of the individual comments in this
            ' list.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Comentarios) Then
                Dim TablasComentarios As New List(Of DataTable)
                TablasComentarios.Add(dtGrupoComentarios)
                TablasComentarios.Add(dtGrupoComentariosLineasIdiomas)
                TablasComentarios.Add(dtComentarios)
                TablasComentarios.Add(dtComentariosLineasIdiomas)
                ' Comment groups, comments and their language lines travel together under a single
                ' label.
                CrearInfoPaquete(TablasComentarios, Traduc(1567))
            End If
            ' This TablasComentarios is a separate local from the one in the block above, because
            ' each If block has its own scope.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.PerfilesComentarios) Then
                Dim TablasComentarios As New List(Of DataTable)
                TablasComentarios.Add(dtPerfilesDeComentarios)
                TablasComentarios.Add(dtPerfilesDesgloseComentarios)
                TablasComentarios.Add(dtPerfilesGrupoComentarios)
                CrearInfoPaquete(TablasComentarios, Traduc(1897))
            End If
            ' The menu groups sit between the menu definitions and their dishes in this list.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Menus) Then
                Dim TablasMenus As New List(Of DataTable)
                TablasMenus.Add(dtDefinicionMenu)
                TablasMenus.Add(dtGruposMenu)
                TablasMenus.Add(dtDefinicionMenuPlatos)
                ' The three menu tables are sent under one translated label.
                CrearInfoPaquete(TablasMenus, Traduc(1249))
            End If

            ' Fast food definitions and fast food profiles, each as header and lines, go together
            ' in one section.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Fastfoods) Then
                Dim TablasFastfoods As New List(Of DataTable)
                TablasFastfoods.Add(dtDefinicionFastFood)
                TablasFastfoods.Add(dtDefinicionFastFoodLineas)
                TablasFastfoods.Add(dtPerfilFastFoodCabecera)
                TablasFastfoods.Add(dtPerfilFastFoodLineas)
                CrearInfoPaquete(TablasFastfoods, Traduc(5491))
            End If

            ' Packs are sent as definition then lines under a single label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Packs) Then
                Dim TablasPacks As New List(Of DataTable)
                TablasPacks.Add(dtDefinicionPacks)
                TablasPacks.Add(dtDefinicionPacksLineas)
                CrearInfoPaquete(TablasPacks, Traduc(15224))
            End If


            ' Supplement profiles are sent as header then lines under a single label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.PerfilesDeSuplementos) Then
                Dim TablasSuplementos As New List(Of DataTable)
                TablasSuplementos.Add(dtPerfilSuplementosCabecera)
                TablasSuplementos.Add(dtPerfilSuplementosLineas)
                CrearInfoPaquete(TablasSuplementos, Traduc(20664))
            End If

            ' Allergens and their language lines. The per-article allergen table is not part of
            ' this section.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Alergenos) Then
                Dim TablasAlergias As New List(Of DataTable)
                TablasAlergias.Add(dtAlergias)
                TablasAlergias.Add(dtAlergiasLineasIdiomas)
                CrearInfoPaquete(TablasAlergias, Traduc(15764))
            End If

            ' Colour profile header then lines under a single label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.PerfilesDeColores) Then
                Dim TablasColoresTpv As New List(Of DataTable)
                TablasColoresTpv.Add(dtColoresTpv)
                TablasColoresTpv.Add(dtColoresTpvLineas)
                CrearInfoPaquete(TablasColoresTpv, Traduc(20665))
            End If


            ' Big-screen layouts are sent as header then PLUs under a single label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Maxipantallas) Then
                Dim TablasMaxi As New List(Of DataTable)
                TablasMaxi.Add(dtMaxiPantallaCabecera)
                TablasMaxi.Add(dtMaxiPantallaPlus)
                CrearInfoPaquete(TablasMaxi, Traduc(1717))
            End If

            ' Families and subfamilies get two separate CrearInfoPaquete calls, so each carries
            ' its own label instead of sharing one for a list.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.FamSubfam) Then
                ' The Families option always produces both of these entries.
                CrearInfoPaquete(dtFamilias, Traduc(245))
                CrearInfoPaquete(dtSubFamilias, Traduc(269))
            End If
            ' Suppliers go out as a single table with a translated label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Proveedores) Then CrearInfoPaquete(dtProveedores, Traduc(266))
            ' BotoneraEnDataTables takes no table list or label here and reports failure only
            ' through its Boolean result.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Botonera) Then
                ' The key-layout tables are labelled with dtBotonera.TableName inside
                ' BotoneraEnDataTables. A failure stops the export before streets, zones and all
                ' later sections.
                If Not BotoneraEnDataTables() Then
                    Return Traduc(7559)
                End If
            End If
            ' Streets and zones are single tables. Zonas is checked here by its value, 28,
            ' whatever its place in the enum.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Calles) Then CrearInfoPaquete(dtCalles, Traduc(1840))
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Zonas) Then CrearInfoPaquete(dtZonas, Traduc(1915))

            ' Series and the CapaDatos_Gestion tables go through CrearInfoPaqueteGestion rather
            ' than CrearInfoPaquete, and each has a single table per section.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Series) Then
                ' Each of these nine sections adds exactly one table through
                ' CrearInfoPaqueteGestion. Their results are not checked, so the export continues
                ' in every case.
                CrearInfoPaqueteGestion(dtSeries, Traduc(1906))
            End If
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Agencias_Transporte) Then
                CrearInfoPaqueteGestion(dtAgenciasTransporte, Traduc(1836))
            End If
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Marcas) Then
                CrearInfoPaqueteGestion(dtMarcas, Traduc(1895))
            End If
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.MedioDeCobros) Then
                CrearInfoPaqueteGestion(dtMedioDeCobros, Traduc(1896))
            End If
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Representantes) Then
                CrearInfoPaqueteGestion(dtRepresentantes, Traduc(1903))
            End If
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Tarifas) Then
                CrearInfoPaqueteGestion(dtTarifas, Traduc(1908))
            End If
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Tipos_Articulos) Then
                CrearInfoPaqueteGestion(dtTiposArticulos, Traduc(20667))
            End If
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Tipos_Clientes) Then
                CrearInfoPaqueteGestion(dtTiposClientes, Traduc(20668))
            End If
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Tipos_Remesas) Then
                CrearInfoPaqueteGestion(dtTiposRemesas, Traduc(20669))
            End If
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Zonas_Facturacion) Then
                CrearInfoPaqueteGestion(dtZonasFacturacion, Traduc(4783))
            End If

            ' Public relations data goes out as a single table with a translated label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.RelacionesPublicas) Then CrearInfoPaquete(dtRelacionesPublicas, Traduc(1902))
            ' Vouchers are sent as header then lines under a single label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Bonos) Then
                Dim TablasBonos As New List(Of DataTable)
                TablasBonos.Add(dtBonosCabecera)
                TablasBonos.Add(dtBonosLineas)
                CrearInfoPaquete(TablasBonos, Traduc(1474))
            End If

            ' Treatments and their lines are sent together under a single label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Tratamientos) Then
                Dim TablasTratamientos As New List(Of DataTable)
                TablasTratamientos.Add(dtTratamientos)
                TablasTratamientos.Add(dtTratamientosLineas)
                CrearInfoPaquete(TablasTratamientos, Traduc(1913))
            End If

            ' Suggestions and the articles attached to them travel together.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.SugerenciasHandys) Then
                Dim TablasSugerencias As New List(Of DataTable)
                TablasSugerencias.Add(dtSugerencias)
                TablasSugerencias.Add(dtSugerenciasArticulos)
                CrearInfoPaquete(TablasSugerencias, Traduc(14739))
            End If

            ' The IdiomasDocDefinicion option sends only the language table.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.IdiomasDocDefinicion) Then
                CrearInfoPaquete(dtIdiomas, Traduc(14841))
            End If

            ' Per-article language texts are sent as header then lines under a single label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.ArticulosIdiomas) Then
                Dim TablasArticulosIdiomas As New List(Of DataTable)
                TablasArticulosIdiomas.Add(dtArticulosIdiomasCabecera)
                TablasArticulosIdiomas.Add(dtArticulosIdiomasLineas)
                CrearInfoPaquete(TablasArticulosIdiomas, Traduc(14864))
            End If

            ' The health record header and its questions form one section.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.FichaSalud) Then
                Dim FichaSalud As New List(Of DataTable)
                FichaSalud.Add(dtFichaSaludCabecera)
                FichaSalud.Add(dtFichaSaludPreguntas)
                CrearInfoPaquete(FichaSalud, Traduc(1889))
            End If

            ' The TyC template header and its three dimension line tables are sent in that order
            ' under a single label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.PlantillaTyC) Then
                Dim TablasPlantillaTYC As New List(Of DataTable)
                TablasPlantillaTYC.Add(dtPlantillaTyCCabecera)
                TablasPlantillaTYC.Add(dtPlantillaTyCDimension1)
                TablasPlantillaTYC.Add(dtPlantillaTyCDimension2)
                TablasPlantillaTYC.Add(dtPlantillaTyCDimension3)
                CrearInfoPaquete(TablasPlantillaTYC, Traduc(1900))
            End If

            ' Temporadas and TipoEmpleado are single tables. They are checked here by value (47
            ' and 45), not by where they are declared.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Temporadas) Then CrearInfoPaquete(dtTemporadas, Traduc(3766))
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.TipoEmpleado) Then CrearInfoPaquete(dtTipoEmpleado, Traduc(3907))
            ' The order and delivery-note templates are sent as header then lines under a single
            ' label.
            If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Plantillas_PedAlba) Then
                Dim TablasAlba As New List(Of DataTable)
                TablasAlba.Add(dtPlantillasPedAlbaCabecera)
                TablasAlba.Add(dtPlantillasPedAlbaLineas)
                CrearInfoPaquete(TablasAlba, Traduc(20670))
            End If

            ' A Nothing photo table skips this whole block, so OtrosDatos is left as it was.
            If ListaRutasFotografias IsNot Nothing Then
                ' The rows are read in table order. A table with zero rows skips the loop but
                ' still reaches the OtrosDatos assignment below.
                For fila As Integer = 0 To ListaRutasFotografias.Rows.Count - 1
                    Try
                        ' The Try also covers reading the "Ruta" column, so a table without that
                        ' column returns the photo error instead of throwing. The first failing
                        ' row ends the export, and photos from earlier rows have already been
                        ' added.
                        CrearFotografiasNuevoPaquete(ListaRutasFotografias.Rows(fila).Item("Ruta").ToString)
                    Catch ex As Exception
                        ' The translated text and ex.Message are joined with no separator. For
                        ' example, a message of "X" gives the translation followed directly by
                        ' "X".
                        Return Traduc(7592) & ex.Message
                    End Try
                Next
                ' This is set whenever a photo table was passed in, even one with zero rows.
                Parametros.OtrosDatos = True
            End If
            ' Nothing leaves any existing package comment untouched. An empty string replaces it.
            If Comentario IsNot Nothing Then
                ' The comment is stored as given, with no trimming or length check in this method.
                Parametros.Comentario = Comentario
            End If

        End If

        ' Empty text is the only success signal a caller gets.
        Return ""
    End Function


    ''' <summary>
    ''' The customers and their employees, branches, contacts, agreed prices and home-delivery data.
    ''' </summary>
    Private Function ClientesEnDataTables() As Boolean
        ' The six customer tables are sent as one list, with the customer table's own name as the
        ' label. The result is whatever CrearInfoPaquete returns for that list.
        Return CrearInfoPaquete(New List(Of DataTable) From {dtClientes, dtClienteEmpleados, dtClientesDelegaciones, dtClientesPersonasContacto, dtClientesPreciosPactadosArticulos, dtClientesSDO}, dtClientes.TableName)
    End Function

    ''' <summary>
    ''' The full article export: every article with all its line tables, sizes and colours, and the
    ''' deleted articles and codes when those options are chosen.
    ''' </summary>
    Private Function ArticulosEnDataTables(ListaDeOpciones As List(Of enumSeleccionOpcionesEnvio)) As Boolean
        ' The full list always holds all eleven tables in this fixed order, whichever Art_*
        ' options are in ListaDeOpciones. The TyC definition table goes ahead of the TyC table.
        Dim tablas As New List(Of DataTable) From {dtArticulos, dtArticulosEscandallos, dtArticulosStock, dtArticulosAlternativos, dtArticulosCoeficientes,
                                                   dtArticulosPreciosPactados, dtArticulosTarifasFactur, dtArticulosTyCDefinicion, dtArticulosTyC, dtArticulosTyCStock, dtArticulosAlergias}
        ' AndAlso means the deleted-article tables are considered only when the main list
        ' succeeded. If they are not chosen, the result is just that of CrearInfoPaquete.
        Return CrearInfoPaquete(tablas, dtArticulos.TableName) AndAlso ArticulosBorradosEnDataTables(ListaDeOpciones)
    End Function

    ''' <summary>
    ''' The reduced article export: the articles and only the line tables chosen (Art_* options).
    ''' </summary>
    Private Function ArticulosEnDataTables_Reducido(ListaDeOpciones As List(Of enumSeleccionOpcionesEnvio)) As Boolean
        ' dtArticulos is always first. The optional tables follow in the fixed order of the tests
        ' below, not in list order: {Art_Stock, Art_Alternativos} gives dtArticulos,
        ' dtArticulosAlternativos, dtArticulosStock.
        Dim tablas As New List(Of DataTable) From {dtArticulos}
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Art_Alternativos) Then tablas.Add(dtArticulosAlternativos)
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Art_Coeficientes) Then tablas.Add(dtArticulosCoeficientes)
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Art_Escandallos) Then tablas.Add(dtArticulosEscandallos)
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Art_PreciosPactados) Then tablas.Add(dtArticulosPreciosPactados)
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Art_Stock) Then tablas.Add(dtArticulosStock)
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Art_Tarifas) Then tablas.Add(dtArticulosTarifasFactur)
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.Art_Alergenos) Then tablas.Add(dtArticulosAlergias)
        ' This follows the same rule as the full export: the deleted-article tables depend on the
        ' main list succeeding.
        Return CrearInfoPaquete(tablas, dtArticulos.TableName) AndAlso ArticulosBorradosEnDataTables(ListaDeOpciones)
    End Function

    ''' <summary>
    ''' Each deleted-article table is sent as a separate entry, labelled with its own table name.
    ''' The method returns True when neither option is chosen.
    ''' </summary>
    Private Function ArticulosBorradosEnDataTables(ListaDeOpciones As List(Of enumSeleccionOpcionesEnvio)) As Boolean
        ' If this table fails, the function returns before the alternative-code table is tried.
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.ArticulosBorrados) AndAlso Not CrearInfoPaquete(dtArticulosBorrados, dtArticulosBorrados.TableName) Then Return False
        If ListaDeOpciones.Contains(enumSeleccionOpcionesEnvio.ArticulosAlterBorrados) AndAlso Not CrearInfoPaquete(dtArticulosAlterBorrados, dtArticulosAlterBorrados.TableName) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' The article profiles: headers and departments, and (unless reduced) the profiles' articles with
    ''' their prices. A list of profile codes limits the export to those profiles; a profile per
    ''' terminal export takes the profiles the terminals use.
    ''' </summary>
    Private Function PerfilesEnDataTables(ListasPreciosASincr As Decimal(), Reducido As Boolean, PorTerminal As Boolean) As Boolean
        ' The profile codes come from ListasPreciosASincr. Nothing leaves the list empty, and an
        ' empty list later means all rows. AddRange keeps any duplicates from the caller's array.
        Dim perfiles As New List(Of Decimal)
        If ListasPreciosASincr IsNot Nothing Then perfiles.AddRange(ListasPreciosASincr)
        If PorTerminal Then
            Dim dtTerminales As New CapaDatos.DsTerminales.TerminalesDataTable
            ' The terminals are read into a local table that is never added to the package. It is
            ' used only to collect profile codes.
            ObtenerSincro().Fill(dtTerminales, "*", dtTerminales.TableName)
            For Each terminal As CapaDatos.DsTerminales.TerminalesRow In dtTerminales
                ' Terminals with a null profile are skipped, and a profile already in the list is
                ' not added again. For example, input {1, 2} and terminal profiles 2, 3 and null
                ' give {1, 2, 3}.
                If Not terminal.IsNull(dtTerminales.Perfil_PlusColumn) AndAlso Not perfiles.Contains(terminal.Perfil_Plus) Then perfiles.Add(terminal.Perfil_Plus)
            Next
        End If
        ' Each pair names a table and the column its codes are matched against. The terminal
        ' profiles match on Codigo, and the department tables match on Perfil.
        Dim tablas As New List(Of Tuple(Of DataTable, String)) From {
            Tuple.Create(Of DataTable, String)(dtPerfilesTerminal, "Codigo"),
            Tuple.Create(Of DataTable, String)(dtDepartamentosPerfiles, "Perfil"),
            Tuple.Create(Of DataTable, String)(dtDepartamentosAsociadosPerfiles, "Perfil")}
        ' A reduced profile export leaves out only the profile articles. The headers and
        ' departments are still sent.
        If Not Reducido Then tablas.Add(Tuple.Create(Of DataTable, String)(dtArticulosPerfil, "Perfil"))
        ' One message with the profile header table's name is logged before any table is read.
        Mensajes.AnyadirMensaje(dtPerfilesTerminal.TableName)
        For Each tabla In tablas
            ' The loop stops at the first table that fails. Tables filled before it are already in
            ' DsSincronizar and stay there.
            If Not LlenarPorCodigos(tabla.Item1, tabla.Item2, perfiles) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' The scheduled prices' rows (their tables are already in the package), limited to the codes given.
    ''' </summary>
    Private Function PreciosProgramadosEnDataTables(ListaPreciosProgramadosASinc As Decimal()) As Boolean
        ' Nothing or an empty array gives an empty list, which makes LlenarPorCodigos read every
        ' scheduled price.
        Dim codigos As New List(Of Decimal)
        If ListaPreciosProgramadosASinc IsNot Nothing Then codigos.AddRange(ListaPreciosProgramadosASinc)
        ' One message with the header table's name is logged before reading.
        Mensajes.AnyadirMensaje(dtPreciosProgramadosCabecera.TableName)
        ' The header and the lines are both matched on Codigo. AndAlso skips the lines if the
        ' header read fails.
        Return LlenarPorCodigos(dtPreciosProgramadosCabecera, "Codigo", codigos) AndAlso LlenarPorCodigos(dtPreciosProgramadosLineas, "Codigo", codigos)
    End Function

    ''' <summary>
    ''' The terminals' key layouts and their programmed keys.
    ''' </summary>
    Private Function BotoneraEnDataTables() As Boolean
        ' The four key-layout tables go out as one list, labelled with the name of dtBotonera, not
        ' the header table.
        Return CrearInfoPaquete(New List(Of DataTable) From {dtBotoneraCabecera, dtBotonera, dtBotoneraTeclasCabecera, dtBotoneraTeclasLineas}, dtBotonera.TableName)
    End Function

    ''' <summary>
    ''' Reads the rows whose column is one of the codes (all rows with no codes) and adds the table to
    ''' the package.
    ''' </summary>
    Private Function LlenarPorCodigos(tabla As DataTable, columna As String, codigos As List(Of Decimal)) As Boolean
        ' codigos must not be Nothing, because its Count is read directly. Both callers always
        ' pass a list they have just created.
        Dim ta As CapaUtil.zTableAdapter = ObtenerSincro()
        ' No codes means no filter, so the whole table is read.
        If codigos.Count = 0 Then
            ta.Fill(tabla, "*", tabla.TableName)
        Else
            Dim parametros As New List(Of SqlClient.SqlParameter)
            For i As Integer = 0 To codigos.Count - 1
                ' Each code becomes a numbered parameter. For example, codes {5, 7} give @C0 = 5
                ' and @C1 = 7.
                parametros.Add(New SqlClient.SqlParameter("@C" & i, codigos(i)))
            Next
            ' For column Perfil and two codes, the condition is "Perfil IN (@C0,@C1)". The codes
            ' travel only as parameter values, and only the column name is written into the text.
            ta.FillConParametros(tabla, "*", tabla.TableName, String.Format("{0} IN ({1})", columna, String.Join(",", parametros.Select(Function(p) p.ParameterName))), parametros)
        End If
        ' Failure is read from the adapter's ErrorDescripcion text rather than from an exception.
        ' Its message is logged and the table is not added to the package.
        If ta.ErrorDescripcion.Length > 0 Then
            Mensajes.AnyadirMensaje(ta.ErrorDescripcion)
            Return False
        End If
        ' The name check stops DataTableCollection.Add from throwing for a table already in the
        ' package, such as the scheduled-price tables added earlier by ExportSelectedTables.
        If Not DsSincronizar.Tables.Contains(tabla.TableName) Then DsSincronizar.Tables.Add(tabla)
        Return True
    End Function

#End Region

End Class
