Imports CapaDatos
Imports CapaDatos.DsComandas
Imports CapaUtil
Imports ServidorJalsavelnda

''' <summary>
''' Turns an incoming order panel into rows of an order kept by ComandaEditor.
''' FHayQueRellenarFichero flattens the panel into four plain tables and a menu map, then
''' FRellenarFichero reads those tables back and writes header, lines, menu dishes, comments and
''' supplements through the editor before saving.
''' </summary>
Public Class ComandaService

    Private WithEvents Lock_Comandas_Server As zClsBloqueo
    ''' <summary>
    ''' Supplies the active shift date and shift, the business code, the article lookups, the
    ''' RE-invoicing flag and the fallback tax values. Its Turno_Comanda_Activa_Tr object also
    ''' serves as the lock while lines are built.
    ''' </summary>
    Private mResumen As TotalsSummary
    ''' <summary>
    ''' Employee passed to the print-group lookup for each menu dish; the lines themselves record
    ''' the panel's employee instead.
    ''' </summary>
    Private iEmpleado_Activo As Integer
    ''' <summary>
    ''' Order scope. Jalsavelnda gives new orders the PendienteAceptarAcambios state and every other
    ''' scope gives Abierta. Only Camarero queues the order in the shift's work queue, and the scope
    ''' is also part of the key used to find an existing order.
    ''' </summary>
    Private eAmbito As ModTiposTpv.TiposComanda

    ''' <summary>
    ''' With OrderLineCount it forms the key for finding or creating the order, and a new order also
    ''' stores it in its header's Mesa field.
    ''' </summary>
    Public ReadOnly Property OrderNumber As Integer

    ''' <summary>
    ''' Second key of the order, passed in the same position to Datos_Comanda, to Nuevo and, as the
    ''' third argument, to the work-queue call.
    ''' </summary>
    Public ReadOnly Property OrderLineCount As Integer

    ''' <summary>
    ''' Esta función crea y rellena un fichero de viejo estilo con toda la comanda que ha llegado.
    ''' Hay que tener en cuenta que puede ser que estemos dejandonos atributos.
    ''' Pero seguramente no.
    ''' </summary>
    ''' <param name="a_Comanda"></param>
    ''' <returns></returns>
    Private Function FHayQueRellenarFichero(ByVal a_Comanda As ComandaControlButtonPanel) As String

        ' An empty panel returns an empty string before any table is built or the database is
        ' touched; FRellenarFichero also returns an empty string, so the caller receives "" on
        ' both paths.
        If a_Comanda.Items.Count < 1 Then
            Return ""
        End If

        ' The table and column names below are the exact keys FRellenarFichero reads back with
        ' Tables(...) and row("..."), so renaming one here requires the same rename there.
        Dim dsComanda = New DataSet()
        Dim dtCabeceraComanda = New DataTable("Comandas_Cabecera")
        dtCabeceraComanda.Columns.Add(New DataColumn("Total_Comanda", GetType(Decimal)))
        dtCabeceraComanda.Columns.Add(New DataColumn("Total_Bultos", GetType(Decimal)))

        Dim dtLineaComanda = New DataTable("Comandas_Lineas")
        dtLineaComanda.Columns.Add(New DataColumn("Linea", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("PLU", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("Precio", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("Dto1_Pct", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("Suplemento", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("Total_Linea", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("Unidades", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("Submesa", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("CodMenuAsociado", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("NumProporcion", GetType(Decimal)))
        dtLineaComanda.Columns.Add(New DataColumn("EsProporcion", GetType(Boolean)))

        Dim dtLineaComandaComentarios = New DataTable("Comandas_Comentarios")
        dtLineaComandaComentarios.Columns.Add(New DataColumn("Linea_Comandas", GetType(Decimal)))
        dtLineaComandaComentarios.Columns.Add(New DataColumn("Linea", GetType(Decimal)))
        dtLineaComandaComentarios.Columns.Add(New DataColumn("Codigo", GetType(Decimal)))
        dtLineaComandaComentarios.Columns.Add(New DataColumn("Descripcion", GetType(String)))

        Dim dtSuplementos = New DataTable("Comandas_Suplementos")
        dtSuplementos.Columns.Add(New DataColumn("Linea_Comandas", GetType(Decimal)))
        dtSuplementos.Columns.Add(New DataColumn("Linea_Desglose", GetType(Decimal)))
        dtSuplementos.Columns.Add(New DataColumn("Linea", GetType(Decimal)))
        dtSuplementos.Columns.Add(New DataColumn("PLU", GetType(Decimal)))
        dtSuplementos.Columns.Add(New DataColumn("Descripcion", GetType(String)))
        dtSuplementos.Columns.Add(New DataColumn("Precio", GetType(Decimal)))
        dtSuplementos.Columns.Add(New DataColumn("Unidades", GetType(Decimal)))


        ' The header table only ever gets this one row; FRellenarFichero reads only Total_Bultos
        ' from it, and only when the order is new.
        Dim drAgregarCabeceraComanda = dtCabeceraComanda.NewRow()

        drAgregarCabeceraComanda("Total_Comanda") = a_Comanda.TotalComanda
        drAgregarCabeceraComanda("Total_Bultos") = a_Comanda.ContadorDeArticulosEnComanda
        dtCabeceraComanda.Rows.Add(drAgregarCabeceraComanda)

        ' The For Each casts every item to LineaComandaDataTemplate, so an item of any other type
        ' throws InvalidCastException before any row is written.
        Dim oListaLineasDeComanda As New List(Of LineaComandaDataTemplate)

        For Each oLineaDeComanda As LineaComandaDataTemplate In a_Comanda.Items
            oListaLineasDeComanda.Add(oLineaDeComanda)
        Next

        ' Keyed by the DataRow instance itself. FRellenarFichero finds the entries again because
        ' DataTable.Select returns those same row objects, and DataRow compares by reference.
        Dim oDiccionarioDeMenus As New Dictionary(Of DataRow, List(Of Totals))

        For Each oLineaDeComandaX As LineaComandaDataTemplate In oListaLineasDeComanda

            'Si hay linias con valores de precio o de total negativos ignoramos la linia.
            If (oLineaDeComandaX.PrecioDeArticulo < 0 OrElse oLineaDeComandaX.TotalLinia < 0) Then
                ' A skipped line writes nothing, and neither do its comments, menu breakdown or
                ' supplements, because all of those are added further down this same iteration.
                Continue For
            End If


            Dim drAgregar = dtLineaComanda.NewRow()

            drAgregar("Linea") = oLineaDeComandaX.IdLinia
            drAgregar("PLU") = oLineaDeComandaX.CodigoArticulo
            drAgregar("Precio") = oLineaDeComandaX.PrecioDeArticulo
            drAgregar("Dto1_Pct") = oLineaDeComandaX.PorcentajeDescuentoDeLinea
            drAgregar("Suplemento") = oLineaDeComandaX.TotalSuplementos
            drAgregar("Total_Linea") = oLineaDeComandaX.TotalLinia
            drAgregar("Unidades") = oLineaDeComandaX.UnidadesLinia
            ' Every line goes to sub-table 1, whatever the panel holds.
            drAgregar("Submesa") = 1
            drAgregar("CodMenuAsociado") = oLineaDeComandaX.CodigoMenuAsociado
            drAgregar("NumProporcion") = oLineaDeComandaX.NumProporcion
            drAgregar("EsProporcion") = oLineaDeComandaX.EsProporcion


            dtLineaComanda.Rows.Add(drAgregar)
            ' Comment numbering restarts at 1 for each line. The free comment, when present, takes
            ' number 1 and the selected comments follow it.
            Dim iContCom = 1

            'Tratamiento Comentarios libres en el caso de que seal un articulo normal.
            If (oLineaDeComandaX.CodigoMenuAsociado = 0) AndAlso (oLineaDeComandaX.ComentarioLibre.Length > 0) Then
                Dim drComentarioLibre = dtLineaComandaComentarios.NewRow()
                drComentarioLibre("Linea_Comandas") = drAgregar("Linea")
                drComentarioLibre("Linea") = iContCom
                drComentarioLibre("Codigo") = 0
                drComentarioLibre("Descripcion") = oLineaDeComandaX.ComentarioLibre
                dtLineaComandaComentarios.Rows.Add(drComentarioLibre)
                iContCom += 1
            End If

            'Tratamiento Comentarios seleccionados.
            If Not oLineaDeComandaX.DiccionarioDeComentariosSeleccionadosPorGrupoDeComentarios Is Nothing Then

                ' Writes every selected comment of every group, in the dictionary's enumeration
                ' order, with its InternalId as the code; FRellenarFichero later resolves any code
                ' above 0 into a description.
                For Each oListaDeComentarios As List(Of ComentarioDataTemplate) In oLineaDeComandaX.DiccionarioDeComentariosSeleccionadosPorGrupoDeComentarios.Values

                    For Each oComentario As ComentarioDataTemplate In oListaDeComentarios
                        Dim drAgregarComentarioSelecionado = dtLineaComandaComentarios.NewRow()
                        drAgregarComentarioSelecionado("Linea_Comandas") = drAgregar("Linea")
                        drAgregarComentarioSelecionado("Linea") = iContCom
                        drAgregarComentarioSelecionado("Codigo") = oComentario.InternalId
                        drAgregarComentarioSelecionado("Descripcion") = oComentario.Descripcion
                        dtLineaComandaComentarios.Rows.Add(drAgregarComentarioSelecionado)
                        iContCom += 1
                    Next
                Next
            End If

            ' This counter is shared by priced menu dishes and plain supplements, so dish rows are
            ' numbered first. For example, two priced dishes get Linea 1 and 2, and a following
            ' supplement gets 3.
            Dim iContSupl = 1

            ' Only lines with a menu code above 0 and a non-empty breakdown get a dictionary
            ' entry, so only they become menu lines later.
            If oLineaDeComandaX.CodigoMenuAsociado > 0 AndAlso
                Not oLineaDeComandaX.DesgloseDeMenu Is Nothing AndAlso
                oLineaDeComandaX.DesgloseDeMenu.Count > 0 Then

                Dim oListaDeComandasDeDesgloseDeMenu As New List(Of Totals)

                Dim iContadorDeDesgloseDeMenu = 1

                'Rellenamos una lista de objetos Totals
                For Each oPlatoDeMenuEdicionDataTemplate As PlatoDeMenuEdicionDataTemplate In oLineaDeComandaX.DesgloseDeMenu

                    ' The breakdown position counts every dish, including unpriced ones. Each dish
                    ' is built with the line's own units.
                    Dim oi As New Totals(iContadorDeDesgloseDeMenu,
                                         oPlatoDeMenuEdicionDataTemplate.CodArticulo,
                                         oPlatoDeMenuEdicionDataTemplate.GrupoId,
                                         oPlatoDeMenuEdicionDataTemplate.Descripcion,
                                         oLineaDeComandaX.UnidadesLinia,
                                         oPlatoDeMenuEdicionDataTemplate.PrecioSuplementoVisual,
                                         oPlatoDeMenuEdicionDataTemplate.NivelImpresion)

                    oListaDeComandasDeDesgloseDeMenu.Add(oi)

                    iContadorDeDesgloseDeMenu += 1

                    'Si tienen precio estos elementos los llevamos a la linea de comandas_suplementos
                    If oPlatoDeMenuEdicionDataTemplate.PrecioSuplementoVisual = 0 Then
                        ' Unpriced dishes stay in the menu list but produce no supplement row. For
                        ' example, dishes priced 0, 1.50, 0 and 2 give two supplement rows, with
                        ' Linea_Desglose 2 and 4 and Linea 1 and 2.
                        Continue For
                    End If

                    Dim drAgregarArticuloDeDesgloseDeMenu = dtSuplementos.NewRow()
                    drAgregarArticuloDeDesgloseDeMenu("Linea_Comandas") = drAgregar("Linea")
                    drAgregarArticuloDeDesgloseDeMenu("Linea_Desglose") = oi.Linea
                    drAgregarArticuloDeDesgloseDeMenu("Linea") = iContSupl
                    drAgregarArticuloDeDesgloseDeMenu("PLU") = oi.CodArticulo
                    drAgregarArticuloDeDesgloseDeMenu("Descripcion") = oi.Descripcion
                    drAgregarArticuloDeDesgloseDeMenu("Precio") = oPlatoDeMenuEdicionDataTemplate.PrecioSuplementoVisual
                    ' The Unidades column takes the Totals object's Discount property, but
                    ' FRellenarFichero ignores it and uses the line's units for every supplement.
                    drAgregarArticuloDeDesgloseDeMenu("Unidades") = oi.Discount
                    dtSuplementos.Rows.Add(drAgregarArticuloDeDesgloseDeMenu)

                    iContSupl += 1

                Next

                ' Add cannot meet a duplicate key because drAgregar is a new row on each pass.
                oDiccionarioDeMenus.Add(drAgregar, oListaDeComandasDeDesgloseDeMenu)

            End If

            'Lista de suplementos.
            If Not oLineaDeComandaX.ListaDeSuplementos Is Nothing Then

                For Each oSuplementoDataTemplate As SuplementoDataTemplate In oLineaDeComandaX.ListaDeSuplementos

                    Dim drSuplementoPrecio = dtSuplementos.NewRow()
                    drSuplementoPrecio("Linea_Comandas") = drAgregar("Linea")
                    ' Linea_Desglose 0 marks a plain supplement, as opposed to one tied to a menu
                    ' dish position.
                    drSuplementoPrecio("Linea_Desglose") = 0
                    drSuplementoPrecio("Linea") = iContSupl
                    drSuplementoPrecio("PLU") = oSuplementoDataTemplate.InternalId
                    drSuplementoPrecio("Descripcion") = oSuplementoDataTemplate.Descripcion
                    drSuplementoPrecio("Precio") = oSuplementoDataTemplate.Precio
                    ' Each plain supplement is written as one unit here; FRellenarFichero later
                    ' replaces this with the line's units.
                    drSuplementoPrecio("Unidades") = 1
                    dtSuplementos.Rows.Add(drSuplementoPrecio)
                    iContSupl += 1

                Next

            End If

        Next

        dsComanda.Tables.Add(dtCabeceraComanda)
        dsComanda.Tables.Add(dtLineaComanda)
        dsComanda.Tables.Add(dtLineaComandaComentarios)
        dsComanda.Tables.Add(dtSuplementos)

        ' The employee and the article profile come from the panel and are used for every line of
        ' this order.
        Return FRellenarFichero(dsComanda, a_Comanda.Empleado, a_Comanda.PerfilDeArticulos, oDiccionarioDeMenus)

    End Function


    ''' <summary>
    ''' Recupera de un dataset con toda la información de una comanda (viejo estilo)
    ''' </summary>
    ''' <param name="a_Ds"> Dataset con la comanda </param>
    ''' <param name="a_Empleado"> Empleado del que proviene la comanda </param>
    ''' <param name="a_CodigoPerfil"> Perfil de articulos sobre el que trabaja el tpv </param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FRellenarFichero(ByVal a_Ds As DataSet,
                                      ByVal a_Empleado As Decimal,
                                      ByVal a_CodigoPerfil As Decimal,
                                      ByVal a_Diccionario As Dictionary(Of DataRow, List(Of Totals))) As String

        ' When an order with this scope and these keys exists, its header is left as it is and the
        ' incoming lines are appended to it; only a missing order is created and given defaults.
        Dim oCom As ComandaEditor = ComandaEditor.Datos_Comanda(eAmbito, OrderLineCount, OrderNumber)
        Dim bComandaExistente = False

        If Not oCom Is Nothing Then
            bComandaExistente = True
        Else
            ' Nuevo must run before the key and audit reset and the default values, because those
            ' steps act on the header Nuevo creates.
            oCom = New ComandaEditor(True, True, True, True, True, False, False, True, False)
            oCom.Nuevo(eAmbito, OrderLineCount, OrderNumber, mResumen.Datos_Comun.MNegocio.Codigo)
            oCom.Limpiar_Valores_Claves_Y_Auditoria(AuditInfo.GetCurrent())
            oCom.Asignar_Valores_Predeterminados(AuditInfo.GetCurrent())
            ' Replaces DBNull in every String, Decimal and Boolean header column with "", 0 or
            ' False, so the typed properties used below can be read without a null error; columns
            ' of other types keep DBNull.
            For Each oColumna As DataColumn In oCom.Cab.Table.Columns
                If IsDBNull(oCom.Cab(oColumna)) Then
                    If oColumna.DataType Is GetType(String) Then oCom.Cab(oColumna) = ""
                    If oColumna.DataType Is GetType(Decimal) Then oCom.Cab(oColumna) = 0
                    If oColumna.DataType Is GetType(Boolean) Then oCom.Cab(oColumna) = False
                End If
            Next
            ' A new order takes the date and shift of the order currently active in mResumen, not
            ' today's date.
            oCom.Cab.Fecha = mResumen.Tiempo_Comanda_Activa
            oCom.Cab.Turno = mResumen.Turno_Comanda_Activa
            oCom.Cab.Empleado_Apertura = a_Empleado
            oCom.Cab.Empleado_Ultimo = a_Empleado
            oCom.Cab.Mesa = OrderNumber
            oCom.Cab.IVA_Incluido = True

            ' Reads Total_Bultos from the first header row and then stops; with no header row the
            ' column keeps the 0 written by the loop above. Total_Comanda is not read here.
            Dim rs = a_Ds.Tables("Comandas_Cabecera").Select()
            For iCab = 0 To rs.Length - 1
                Dim oItem = rs(iCab)
                oCom.Cab.Total_Bultos = oItem("Total_Bultos")
                Exit For
            Next

            ' Marks the order as coming from this channel; the same value goes into both Weblink
            ' and Tipo_Comanda_Weblink.
            oCom.Cab.Jalsavelnda = True
            oCom.Cab.Weblink = TipoWeblink.Weblink_Jalsavelndas


            oCom.Cab.Tipo_Comanda_Weblink = TipoWeblink.Weblink_Jalsavelndas

            If Me.eAmbito = ModTiposTpv.TiposComanda.Jalsavelnda Then

                oCom.Cab.Estado = ModTiposTpv.EstadoComanda.PendienteAceptarAcambios


            Else
                oCom.Cab.Estado = ModTiposTpv.EstadoComanda.Abierta

            End If

        End If

        ' Everything from PonerDatosComanda through queuing runs under this lock, so other code
        ' locking the same shift object cannot interleave with it. The save below runs after the
        ' lock is released.
        SyncLock mResumen.Turno_Comanda_Activa_Tr

            mResumen.Turno_Comanda_Activa_Tr.PonerDatosComanda(oCom)

            Dim rsLineas = a_Ds.Tables("Comandas_Lineas").Select()
            For iLin = 0 To rsLineas.Length - 1

                Dim oltemLinea = rsLineas(iLin)

                Dim iNumero = CDec(oltemLinea("PLU"))

                ' The article is searched both in the given profile and in the general table. When
                ' both exist the profile row wins, and a PLU found in neither drops the line
                ' together with its comments, supplements and menu.
                Dim oAr As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow = mResumen.Datos_Comun.FDevolver_Articulo_Perfil_X_Codigo(iNumero, a_CodigoPerfil)
                Dim oAr2 As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow = mResumen.Datos_Comun.FDevolver_Articulo_X_Codigo(iNumero)

                If oAr Is Nothing AndAlso oAr2 Is Nothing Then
                    Continue For
                End If

                ' The new row gets the same DBNull-to-default fill as the header before any typed
                ' property is set.
                Dim drLin As CapaDatos.DsComandas.Comandas_LineasRow = CType(oCom.Lin(eTab_Comanda.Lineas).NewRow, CapaDatos.DsComandas.Comandas_LineasRow)
                For Each oColumna As DataColumn In drLin.Table.Columns
                    If IsDBNull(drLin(oColumna)) Then
                        If oColumna.DataType Is GetType(String) Then drLin(oColumna) = ""
                        If oColumna.DataType Is GetType(Decimal) Then drLin(oColumna) = 0
                        If oColumna.DataType Is GetType(Boolean) Then drLin(oColumna) = False
                    End If
                Next
                drLin.Tipo = oCom.Cab.Tipo
                drLin.Salon_Barra = oCom.Cab.Salon_Barra
                drLin.Numero_Referencia = oCom.Cab.Numero_Referencia
                drLin.Terminal = oCom.Cab.Terminal
                drLin.Linea = oCom.Lineas_MaximoValorEntero(eTab_Comanda.Lineas, "") + 1
                drLin.Es_Proporcion = CBool(oltemLinea("EsProporcion"))
                ' Numero_Proporcion is set only for proportion lines; other lines keep the 0 from
                ' the fill.
                If drLin.Es_Proporcion Then drLin.Numero_Proporcion = oltemLinea("NumProporcion")
                drLin.PLU = iNumero
                drLin.Unidades = oltemLinea("Unidades")
                drLin.Precio = oltemLinea("Precio")
                drLin.Dto1_Pct = oltemLinea("Dto1_Pct")
                drLin.Dto1_De_Pct = True
                drLin.Suplemento = oltemLinea("Suplemento")
                ' The discount amount is computed from units times price plus supplement. For
                ' example, 2 units at 3.50 with a 0.50 supplement give a base of 8.00, and a 10
                ' percent discount gives 0.80 after FPrecioParaTotal rounding.
                Dim decUniBase = drLin.Unidades * (drLin.Precio + drLin.Suplemento)
                drLin.Dto1_Importe = zDecimales.FPrecioParaTotal(decUniBase * drLin.Dto1_Pct / 100)
                '14-04-2011
                drLin.Total_Linea = oltemLinea("Total_Linea")
                drLin.Submesa = oltemLinea("Submesa")

                ' By default, stock is deducted as the line's own PLU and its units; only
                ' proportion lines replace these two values below.
                Dim decCantidadDescontarProporcion = drLin.Unidades
                Dim decPLUDescontarProporcion = iNumero

                ' This conversion runs for every line, so non-proportion lines get 0 here.
                Dim iNumProporcion = Convert.ToInt32(drLin.Numero_Proporcion)

                '13-04-2011
                '12-04-2011
                If Not oAr Is Nothing Then  'Trata artículo de la tabla de Tpv_ArticulosPerfil.

                    drLin.Departamento = oAr.Cod_Depto_Venta

                    '5 febrero 2021
                    If drLin.Es_Proporcion Then
                        'Debemos buscar cual es el articulo con el que tenemos que generar esta linea del desglose de menu.
                        Dim iContProp As String = iNumProporcion.ToString("0")

                        Dim sDescripcionProporcion = ""

                        ' Proportion 1 deducts 1 unit of the article itself and uses
                        ' Descripcion_Proporcion_1, or the main description when that is empty.
                        If iNumProporcion = 1 Then

                            If String.IsNullOrEmpty(oAr.Descripcion_Proporcion_1) Then
                                sDescripcionProporcion = oAr.Descripcion
                            Else
                                sDescripcionProporcion = oAr.Descripcion_Proporcion_1
                            End If

                            decCantidadDescontarProporcion = 1
                            decPLUDescontarProporcion = oAr.Cod_Articulo
                        Else

                            Dim sIdProp = iNumProporcion.ToString()

                            ' Other proportions read their columns by composed name. For example,
                            ' NumProporcion 3 reads Descripcion_Proporcion_3,
                            ' Cantidad_Descontar_Proporcion_3 and PLU_Descontar_Proporcion_3 from
                            ' the article row.
                            sDescripcionProporcion = oAr(String.Concat("Descripcion_Proporcion_", sIdProp))

                            If sDescripcionProporcion.Length = 0 Then sDescripcionProporcion = oAr.Descripcion

                            decCantidadDescontarProporcion = oAr(String.Concat("Cantidad_Descontar_Proporcion_", sIdProp))
                            decPLUDescontarProporcion = oAr(String.Concat("PLU_Descontar_Proporcion_", sIdProp))

                        End If

                        ' A proportion line uses one description for the ticket, display and
                        ' kitchen fields alike.
                        drLin.Descripcion = sDescripcionProporcion
                        drLin.Descripcion_Ticket = sDescripcionProporcion
                        drLin.Descripcion_Display = sDescripcionProporcion
                        drLin.Descripcion_Cocina = sDescripcionProporcion
                    Else
                        drLin.Descripcion = oAr.Descripcion
                        ' Each of the three specific descriptions falls back to the main
                        ' description when it is empty.
                        drLin.Descripcion_Ticket = If(oAr.Descripcion_Ticket.Length = 0, oAr.Descripcion, oAr.Descripcion_Ticket)
                        drLin.Descripcion_Cocina = If(oAr.Descripcion_Cocina.Length = 0, oAr.Descripcion, oAr.Descripcion_Cocina)
                        drLin.Descripcion_Display = If(oAr.Descripcion_Display.Length = 0, oAr.Descripcion, oAr.Descripcion_Display)
                    End If


                    ' Only an RE invoicer takes tax code and rate from the article; other cases
                    ' get them from mResumen after this branch.
                    If mResumen.Es_Facturador_RE Then
                        drLin.Codigo_IVA = oAr.Cod_Iva_Venta
                        drLin.IVA = oAr.Iva
                    End If

                    drLin.No_Imprimir_Ticket_Si_Valor_Cero = oAr.No_Imprimir_Ticket_Si_Valor_Cero
                    drLin.Precio_Modificable = oAr.Precio_Modificable
                    drLin.Confir_Peso_Importe = oAr.Confimacion_Precio
                    drLin.No_Avisar_Si_Precio_O_Unid_Cero = oAr.Avisar_Modif_Precio_Peso

                    ' Cost and average price are scaled by the quantity deducted. For example, a
                    ' UPC of 1.20 on a 3-unit normal line gives 3.60, and a UPC of 4 on a
                    ' proportion deducting 0.5 gives 2.
                    drLin.UPC = zDecimales.FPrecioAlmacen(oAr.UPC * decCantidadDescontarProporcion)
                    drLin.PMC = zDecimales.FPrecioAlmacen(oAr.PMC * decCantidadDescontarProporcion)
                    drLin.Tipo_Agrupacion_General = oAr.Tipo_Agrupacion_General

                    drLin.Imp_Aux = oAr.Impresoras_Aux

                    drLin.Nivel_Impresion = oAr.Nivel_Impresion
                    drLin.Producto_Servicio = oAr.Producto_Servicio
                    drLin.RegimenIvaForzado = oAr.RegimenIvaForzado

                Else

                    '14 febrero 2021
                    If drLin.Es_Proporcion Then
                        'Debemos buscar cual es el articulo con el que tenemos que generar esta linea del desglose de menu.
                        Dim iContProp As String = iNumProporcion.ToString("0")

                        Dim sDescripcionProporcion = ""

                        If iNumProporcion = 1 Then

                            If String.IsNullOrEmpty(oAr2.Descripcion_Proporcion_1) Then
                                sDescripcionProporcion = oAr2.Descripcion
                            Else
                                sDescripcionProporcion = oAr2.Descripcion_Proporcion_1
                            End If

                            decCantidadDescontarProporcion = 1
                            ' Proportion 1 deducts 1 unit of the article's own code.
                            decPLUDescontarProporcion = oAr2.Codigo
                        Else

                            Dim sIdProp = iNumProporcion.ToString()

                            sDescripcionProporcion = oAr2(String.Concat("Descripcion_Proporcion_", sIdProp))

                            If sDescripcionProporcion.Length = 0 Then sDescripcionProporcion = oAr2.Descripcion

                            decCantidadDescontarProporcion = oAr2(String.Concat("Cantidad_Descontar_Proporcion_", sIdProp))
                            decPLUDescontarProporcion = oAr2(String.Concat("PLU_Descontar_Proporcion_", sIdProp))

                        End If

                        drLin.Descripcion = sDescripcionProporcion
                        drLin.Descripcion_Ticket = sDescripcionProporcion
                        drLin.Descripcion_Display = sDescripcionProporcion
                        drLin.Descripcion_Cocina = sDescripcionProporcion

                    Else
                        drLin.Descripcion = oAr2.Descripcion
                        drLin.Descripcion_Ticket = If(oAr2.Descripcion_Ticket.Length = 0, oAr2.Descripcion, oAr2.Descripcion_Ticket)
                        drLin.Descripcion_Cocina = If(oAr2.Descripcion_Cocina.Length = 0, oAr2.Descripcion, oAr2.Descripcion_Cocina)
                        drLin.Descripcion_Display = If(oAr2.Descripcion_Display.Length = 0, oAr2.Descripcion, oAr2.Descripcion_Display)
                    End If


                    drLin.Departamento = oAr2.Cod_Depto_Venta


                    If mResumen.Es_Facturador_RE Then
                        drLin.Codigo_IVA = oAr2.Codigo_IVA_Venta
                        drLin.IVA = oAr2.Iva
                    End If

                    drLin.No_Imprimir_Ticket_Si_Valor_Cero = oAr2.Es_No_Imprimir_Ticket_Si_Cero
                    drLin.Precio_Modificable = oAr2.Precio_Modificable
                    drLin.Confir_Peso_Importe = oAr2.Es_Confirmacion_Precio
                    drLin.No_Avisar_Si_Precio_O_Unid_Cero = oAr2.Es_Avisar_Modific_Precio_Peso

                    drLin.UPC = zDecimales.FPrecioAlmacen(oAr2.UPC * decCantidadDescontarProporcion)
                    drLin.PMC = zDecimales.FPrecioAlmacen(oAr2.PMC * decCantidadDescontarProporcion)

                    drLin.Tipo_Agrupacion_General = oAr2.Tipo_Agrupacion_General

                    drLin.Imp_Aux = oAr2.Impresora_Aux
                    drLin.Nivel_Impresion = oAr2.Nivel_Impresion

                    drLin.Producto_Servicio = oAr2.Producto_Servicio
                    drLin.RegimenIvaForzado = oAr2.RegimenIvaForzado
                End If

                drLin.Empleado = a_Empleado

                ' Without RE invoicing, every line gets its tax code from mResumen.Subtotal and
                ' its rate from mResumen.Total, whichever article row it came from.
                If Not mResumen.Es_Facturador_RE Then

                    drLin.Codigo_IVA = mResumen.Subtotal
                    drLin.IVA = mResumen.Total

                End If

                Dim dtAhora As DateTime = DateTime.Now
                ' The time combines the order header's date with the current clock time, so an
                ' order dated to an earlier shift still shows today's hour.
                drLin.Hora = New DateTime(oCom.Cab.Fecha.Year, oCom.Cab.Fecha.Month, oCom.Cab.Fecha.Day, dtAhora.Hour, dtAhora.Minute, dtAhora.Second)
                drLin.Precio_Teorico_Venta = drLin.Precio
                drLin.Precio_Sin_Invita = drLin.Precio
                ' Stores the PLU and quantity chosen above for stock deduction: the line's own
                ' values, or the proportion's.
                drLin.PLU_Descontar_Proporcion = decPLUDescontarProporcion

                drLin.Uds_Proporcion = decCantidadDescontarProporcion

                drLin.Uds_Impre_Cocina = 0

                drLin.GUID_Item = CapaUtil.zGUID.VALOR_NULO
                drLin.GUID_Descuento = CapaUtil.zGUID.VALOR_NULO

                ' This second fallback also covers descriptions that are blank but not empty,
                ' which the checks above let through.
                If drLin.Descripcion_Cocina.Trim = "" Then drLin.Descripcion_Cocina = drLin.Descripcion
                If drLin.Descripcion_Ticket.Trim = "" Then drLin.Descripcion_Ticket = drLin.Descripcion
                If drLin.Descripcion_Display.Trim = "" Then drLin.Descripcion_Display = drLin.Descripcion

                drLin.EmpleadoQueEfectuaLaInvitacion = 0

                ' The line is added before its menu, comment and supplement rows, which refer to
                ' its Linea, and before the next line computes its own maximum.
                oCom.Lin(eTab_Comanda.Lineas).Rows.Add(drLin)

                Dim tipoDesglose As ModTiposTpv.TiposDesgloseComandas = ModTiposTpv.TiposDesgloseComandas.SinDesglose

                ' Only lines that had a non-empty menu breakdown in the panel reach this branch.
                If a_Diccionario.ContainsKey(oltemLinea) Then

                    Dim decCodigoMenu = CDec(oltemLinea("CodMenuAsociado"))
                    Dim bCogerImpresoraAuxiliarDelMenu As Boolean

                    '17-01-2018 La impresora auxiliar se coge de la del menu o de la del articulo si el modo envio de cocina del menu es por un en uno.
                    Dim oDSMenu = New MenuArticleReader(True, False)

                    ' If the menu cannot be read, the flag stays False and every dish takes the
                    ' menu line's auxiliary printers.
                    If oDSMenu.Leer(decCodigoMenu) Then

                        bCogerImpresoraAuxiliarDelMenu = oDSMenu.Tabla.ModoEnvioCocina = 2

                    End If

                    ' Dishes whose article is found in neither table get no menu row. Any
                    ' supplement row tied to their breakdown position is still written below.
                    For Each item As Totals In a_Diccionario(oltemLinea)

                        Dim oArSubMenu As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow = mResumen.Datos_Comun.FDevolver_Articulo_Perfil_X_Codigo(item.CodArticulo, a_CodigoPerfil)
                        Dim oArSubMenu2 As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow = mResumen.Datos_Comun.FDevolver_Articulo_X_Codigo(item.CodArticulo)

                        If oArSubMenu Is Nothing AndAlso oArSubMenu2 Is Nothing Then
                            Continue For
                        End If

                        ' When the flag is set, the dish's own article printers are used, with the
                        ' profile row first; otherwise the menu line's printers are used.
                        Dim sImpAuxArt = If(bCogerImpresoraAuxiliarDelMenu,
                                If(oArSubMenu Is Nothing,
                                   oArSubMenu2.Impresora_Aux,
                                   oArSubMenu.Impresoras_Aux),
                                drLin.Imp_Aux)

                        Dim decGrupoImpresionLineaMenu = mResumen.Datos_Comun.FDevolver_Grupo_Impresion_Linea_Menu(iEmpleado_Activo, item.CodArticulo, a_CodigoPerfil)

                        ' Menu rows are added directly with the line's keys and the breakdown
                        ' position, taking the dish article's unscaled PMC and UPC.
                        Dim dra As CapaDatos.DsComandas.Comandas_MenusDataTable = CType(oCom.Lin(eTab_Comanda.Menus), CapaDatos.DsComandas.Comandas_MenusDataTable)
                        dra.AddComandas_MenusRow(drLin.Tipo, drLin.Salon_Barra, drLin.Numero_Referencia, drLin.Terminal, drLin.Linea,
                                                 item.Linea, item.Subtotal, item.CodArticulo, item.Descripcion, item.Discount, item.Total, If(oArSubMenu Is Nothing, oArSubMenu2.PMC, oArSubMenu.PMC),
                                                 If(oArSubMenu Is Nothing, oArSubMenu2.UPC, oArSubMenu.UPC), sImpAuxArt,
                                                 item.Tax, 0D, decGrupoImpresionLineaMenu, CapaUtil.zGUID.VALOR_NULO, False, False, item.Descripcion)

                    Next

                    If bCogerImpresoraAuxiliarDelMenu Then
                        Dim sImpAux = ""
                        ' Merges the printer characters of all this line's menu rows into the
                        ' line, without repeats. For example, dishes with "AB" and "BC" give
                        ' "ABC", and no printers at all leave the line with "".
                        Dim rs = oCom.Lin(eTab_Comanda.Menus).Select("Imp_Aux <> '' AND Linea_Comanda = " & drLin.Linea)

                        For iMen = 0 To rs.Length - 1
                            Dim oRw = CType(rs(iMen), DsComandas.Comandas_MenusRow)
                            Dim aryImp = oRw.Imp_Aux.ToCharArray()
                            For Each imp In aryImp
                                If Not sImpAux.Contains(imp) Then
                                    sImpAux = sImpAux & imp
                                End If
                            Next
                        Next

                        drLin.Imp_Aux = sImpAux
                    End If

                    ' The line becomes a menu breakdown whose code is the menu; later comments and
                    ' supplements cannot change this type.
                    tipoDesglose = ModTiposTpv.TiposDesgloseComandas.Menu
                    drLin.Codigo_Desglose = oltemLinea("CodMenuAsociado")
                    drLin.Obligatoriedad_Menu = True

                End If

                'Tratamos los comentarios de comandas_Comentarios.
                Dim rsComentario = a_Ds.Tables("Comandas_Comentarios").Select("Linea_Comandas = " & oltemLinea("Linea"))
                For iCom = 0 To rsComentario.Length - 1

                    Dim oItemComentario = rsComentario(iCom)

                    Dim dra As CapaDatos.DsComandas.Comandas_ComentariosRow = CType(oCom.Lin(eTab_Comanda.Comentarios).NewRow, CapaDatos.DsComandas.Comandas_ComentariosRow)
                    For Each oColumna As DataColumn In dra.Table.Columns
                        If IsDBNull(dra(oColumna)) Then
                            If oColumna.DataType Is GetType(String) Then dra(oColumna) = ""
                            If oColumna.DataType Is GetType(Decimal) Then dra(oColumna) = 0
                            If oColumna.DataType Is GetType(Boolean) Then dra(oColumna) = False
                        End If
                    Next
                    dra.Tipo = oCom.Cab.Tipo
                    dra.Salon_Barra = oCom.Cab.Salon_Barra
                    dra.Numero_Referencia = oCom.Cab.Numero_Referencia
                    dra.Terminal = oCom.Cab.Terminal
                    dra.Linea_Comandas = drLin.Linea
                    dra.Tipo_Desglose = 0
                    dra.Linea_Desglose = 0
                    ' The number continues after the highest comment Linea the editor reports for
                    ' the comments table.
                    dra.Linea = oCom.Lineas_MaximoValorEntero(eTab_Comanda.Comentarios, "Linea") + 1
                    dra.Codigo = oItemComentario("Codigo")
                    ' A coded comment takes its description from the resolver and a code of 0
                    ' keeps the free text; the comment gets the line's units.
                    If dra.Codigo > 0 Then
                        dra.Descripcion = ArticleDescriptionResolver.Devolver_Descripcion(dra.Codigo)
                    Else
                        dra.Descripcion = oItemComentario("Descripcion").ToString
                    End If

                    dra.Unidades = drLin.Unidades
                    dra.GUID_Item = CapaUtil.zGUID.VALOR_NULO
                    oCom.Lin(eTab_Comanda.Comentarios).Rows.Add(dra)

                    ' A non-menu line becomes a comment breakdown, but a later supplement turns it
                    ' into a supplement breakdown. For example, a line with one comment and one
                    ' supplement ends as Suplementos.
                    If Not tipoDesglose = ModTiposTpv.TiposDesgloseComandas.Menu Then tipoDesglose = ModTiposTpv.TiposDesgloseComandas.Comentarios

                Next

                'Si no tiene precio el suplemento/comentario esta informado de ese modo.
                Dim rsSupl = a_Ds.Tables("Comandas_Suplementos").Select("Linea_Comandas = " & oltemLinea("Linea"))
                For iSup = 0 To rsSupl.Length - 1

                    Dim oItemSupl = rsSupl(iSup)
                    Dim iNumeroSupl = CDec(oItemSupl("PLU"))

                    Dim oArSupl As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow = mResumen.Datos_Comun.FDevolver_Articulo_Perfil_X_Codigo(iNumeroSupl, a_CodigoPerfil)
                    Dim oArSupl2 As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow = mResumen.Datos_Comun.FDevolver_Articulo_X_Codigo(iNumeroSupl)

                    ' A supplement whose PLU is in neither article table is dropped without
                    ' notice.
                    If oArSupl Is Nothing AndAlso oArSupl2 Is Nothing Then
                        'Esto no debería pasar.
                        Continue For
                    End If

                    Dim dra As CapaDatos.DsComandas.Comandas_SuplementosRow = CType(oCom.Lin(eTab_Comanda.Suplementos).NewRow, CapaDatos.DsComandas.Comandas_SuplementosRow)
                    For Each oColumna As DataColumn In dra.Table.Columns
                        If IsDBNull(dra(oColumna)) Then
                            If oColumna.DataType Is GetType(String) Then dra(oColumna) = ""
                            If oColumna.DataType Is GetType(Decimal) Then dra(oColumna) = 0
                            If oColumna.DataType Is GetType(Boolean) Then dra(oColumna) = False
                        End If
                    Next
                    dra.Tipo = oCom.Cab.Tipo
                    dra.Salon_Barra = oCom.Cab.Salon_Barra
                    dra.Numero_Referencia = oCom.Cab.Numero_Referencia
                    dra.Terminal = oCom.Cab.Terminal
                    dra.Linea_Comandas = drLin.Linea
                    dra.Tipo_Desglose = 0
                    dra.Linea_Desglose = oItemSupl("Linea_Desglose")
                    dra.Linea = oCom.Lineas_MaximoValorEntero(eTab_Comanda.Suplementos, "Linea") + 1
                    dra.PLU = iNumeroSupl
                    dra.Descripcion = oItemSupl("Descripcion")
                    ' Every supplement takes the line's units, whatever the incoming row held. Its
                    ' total is units times price, so 2 units at 0.75 give 1.50.
                    dra.Unidades = drLin.Unidades

                    dra.Precio = CDec(oItemSupl("Precio"))
                    dra.Total_Linea = dra.Unidades * dra.Precio

                    If Not oArSupl Is Nothing Then

                        dra.Departamento = oArSupl.Cod_Depto_Venta
                        dra.Departamento_Principal = oArSupl.Cod_Depto_Venta
                        ' The specific descriptions are copied as they are, and the blank check
                        ' further down replaces them with the incoming description.
                        dra.Descripcion_Ticket = oArSupl.Descripcion_Ticket
                        dra.Descripcion_Display = oArSupl.Descripcion_Display
                        dra.Descripcion_Cocina = oArSupl.Descripcion_Cocina
                        dra.Descripcion_Display = oArSupl.Descripcion_Display


                        If mResumen.Es_Facturador_RE Then
                            dra.Codigo_IVA = oArSupl.Cod_Iva_Venta
                            dra.IVA = oArSupl.Iva
                        End If

                        dra.UPC = oArSupl.UPC
                        dra.PMC = oArSupl.PMC
                        dra.Imp_Aux = oArSupl.Impresoras_Aux

                        dra.Nivel_Impresion = oArSupl.Nivel_Impresion
                    Else

                        dra.Departamento = oArSupl2.Cod_Depto_Venta
                        dra.Departamento_Principal = oArSupl2.Cod_Depto_Venta
                        dra.Descripcion_Ticket = oArSupl2.Descripcion_Ticket
                        dra.Descripcion_Display = oArSupl2.Descripcion_Display
                        dra.Descripcion_Cocina = oArSupl2.Descripcion_Cocina
                        dra.Descripcion_Display = oArSupl2.Descripcion_Display

                        If mResumen.Es_Facturador_RE Then
                            dra.Codigo_IVA = oArSupl2.Codigo_IVA_Venta
                            dra.IVA = oArSupl2.Iva
                        End If

                        dra.UPC = oArSupl2.UPC
                        dra.PMC = oArSupl2.PMC

                        dra.Imp_Aux = oArSupl2.Impresora_Aux
                        dra.Nivel_Impresion = oArSupl2.Nivel_Impresion
                    End If


                    ' As with lines, non-RE tax values come from mResumen and overwrite nothing
                    ' set above.
                    If Not mResumen.Es_Facturador_RE Then

                        dra.Codigo_IVA = mResumen.Subtotal
                        dra.IVA = mResumen.Total

                    End If

                    dra.Precio_Teorico_Venta = dra.Precio
                    dra.Precio_Sin_Invita = dra.Precio
                    dra.Numero_Proporcion = 1
                    dra.Uds_Proporcion = dra.Unidades
                    dra.PLU_Descontar_Proporcion = dra.PLU
                    dra.Uds_Impre_Cocina = 0
                    dra.GUID_Item = CapaUtil.zGUID.VALOR_NULO
                    dra.Es_Proporcion = False

                    If dra.Descripcion_Cocina.Trim = "" Then dra.Descripcion_Cocina = dra.Descripcion
                    If dra.Descripcion_Ticket.Trim = "" Then dra.Descripcion_Ticket = dra.Descripcion
                    If dra.Descripcion_Display.Trim = "" Then dra.Descripcion_Display = dra.Descripcion

                    ' True for every supplement of a menu line, including plain ones with
                    ' Linea_Desglose 0.
                    dra.Suplemento_De_Menu = tipoDesglose = ModTiposTpv.TiposDesgloseComandas.Menu

                    ' Runs after price and cost are set and before the row is added to the table.
                    oCom.LINEA_COMANDAS_SUPLEMENTOS_PON_VALORES_PRECIOS_UPC_PMC(dra)

                    oCom.Lin(eTab_Comanda.Suplementos).Rows.Add(dra)

                    If Not tipoDesglose = ModTiposTpv.TiposDesgloseComandas.Menu Then tipoDesglose = ModTiposTpv.TiposDesgloseComandas.Suplementos

                Next

                ' Tax codes and the line calculation run only after all of the line's comment and
                ' supplement rows are in place and its breakdown type is final.
                drLin.Tipo_Desglose = tipoDesglose

                oCom.Impuestos_Cambiar_Codigos_Iva(drLin)
                oCom.Calcular_Linea_Comanda(drLin)

            Next

            ' Taxes are recorded before the header totals only when lines were appended to an
            ' order that already existed.
            If bComandaExistente Then
                oCom.Grabar_Impuestos()
            End If

            oCom.Calcular_Totales_Cabecera_Comanda()

            ' Only the Camarero scope puts the order in the shift's work queue, and this happens
            ' while still holding the lock.
            If Me.eAmbito = ModTiposTpv.TiposComanda.Camarero Then

                mResumen.Turno_Comanda_Activa_Tr.PonerComanda_EnTrabajoColaComandas(oCom, ModTiposTpv.TiposComanda.Camarero, OrderLineCount, False)

            End If

            'Fin SyncLock
        End SyncLock

        ' The order is saved after the lock is released, and the method returns an empty string
        ' whatever the save does.
        oCom.Grabar(False, True, True, True)
        Return ""

    End Function

End Class
