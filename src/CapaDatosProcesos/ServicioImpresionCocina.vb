' Turns what changed in an order since its last kitchen send into tickets for the auxiliary
' kitchen printers, then hands them to kitchen monitors and printers. EnviarImpresorasAuxiliares
' gets the last-sent version from GestorComandas, or an empty one, and compares it with the live
' order. It fills one CapaDatosCocina.DsCocina with deletion, change and new-item tickets through
' CreaLineaEnvioCocina, CreaLineaEnvioCocinaMenu and CrearCabeceraCocina. ProcesoImprimirCocina
' then delivers that dataset per printer code. Only after that is the order confirmed and
' registered as the new baseline, so each send prints only what changed since the one before. A
' printer is a single character in a row's Imp_Aux, mapped to a code by ResponseParser.
Imports System.Text
Imports CapaDatos
Imports CapaUtil
Imports CapaDatosProcesos.ClienteWCFCocina
Imports Traducs.Traducs

Partial Public Class ServicioImpresionCocina
    Inherits ComandaLines

    ''' <summary>
    ''' When True, the deletion and new-item sections look up the same line in the other version of
    ''' the order. They then print only the unit difference and flag the line as already sent.
    ''' </summary>
    Private ReadOnly _controlarUnidadesImpresas As Boolean
    ''' <summary>
    ''' Sort expression for DataTable.Select on order lines, menu components and supplements.
    ''' </summary>
    Private ReadOnly _ordenLineas As String
    ''' <summary>
    ''' Sort expression for the comment rows picked for a ticket.
    ''' </summary>
    Private ReadOnly _ordenComentarios As String
    ''' <summary>
    ''' Sort expression for fastfood item rows.
    ''' </summary>
    Private ReadOnly _ordenFastfood As String
    ''' <summary>
    ''' Sort expression for pack rows.
    ''' </summary>
    Private ReadOnly _ordenPacks As String
    Private _procesando As Boolean
    ''' <summary>
    ''' Its SoyHandy decides which auxiliary printer configuration ObtenerImpresoraAuxiliar returns,
    ''' both when choosing all-printer targets and at delivery.
    ''' </summary>
    Private ReadOnly _identificadorDispositivo As Perifericos.IdenticadorDispositivo
    ''' <summary>
    ''' Gives the flags Impresora_Auxiliar, Impresion_Cocina_En_Todas_Las_Impresoras and
    ''' Destacar_Articulos_En_Cocina. If it is Nothing, detached or deleted, a send does nothing and
    ''' reports True.
    ''' </summary>
    Private _parametrosTerminal As DsParametrosTpv.ParametrosDelTerminalRow
    ''' <summary>
    ''' Looks up auxiliary printer rows by code and terminal, and gives the terminal name for
    ''' headers. It must be set before a send reaches a printer lookup; only CrearCabeceraCocina
    ''' checks it for Nothing.
    ''' </summary>
    Private _configTerminal As PosTerminalConfig
    ''' <summary>
    ''' Resolves a design name to a zClsImpresion. When Nothing, tickets only reach kitchen
    ''' monitors.
    ''' </summary>
    Private ReadOnly _proveedorDisenyos As IProveedorDisenyosImpresion
    ''' <summary>
    ''' Shows print and monitor errors. When Nothing, they are not shown.
    ''' </summary>
    Private ReadOnly _emisorMensajes As IEmisorMensajes
    Private _plantillas As Dictionary(Of String, PlantillaImpresion)
    Private _inicializado As Boolean
    ''' <summary>
    ''' Keeps, per order, the version last sent, which is the baseline every comparison in
    ''' EnviarImpresorasAuxiliares starts from. It lives as long as this instance.
    ''' </summary>
    Private ReadOnly _gestorComandas As New GestorComandas

    ''' <summary>
    ''' When False, fastfood items that are fixed and have units are left off tickets.
    ''' CreaLineaEnvioCocina applies it with separate filters for common bases and halves.
    ''' </summary>
    Protected ReadOnly Property IncluirFijos As Boolean

    ''' <summary>
    ''' Compares the order with its last-sent version and sends the differences to the auxiliary
    ''' printers. Returns True when this type or terminal needs nothing, or after a send. Returns
    ''' False when auxiliary printing is off and not forced, or when nothing changed; in that case
    ''' the order is still confirmed. pReimprimir implies pForzar and makes new lines print their
    ''' full units.
    ''' </summary>
    Private Function EnviarImpresorasAuxiliares(pComanda As Order2, pTipo As ModTiposTpv.TiposComanda, pTerminal As Decimal, pForzar As Boolean, pReimprimir As Boolean) As Boolean

        Dim comandaAnterior As Order2
        Dim comandaActual As Order2
        Dim lineasAnterior As Hashtable
        Dim lineasActual As Hashtable
        Dim lineasNuevas As List(Of ComandaLines.ClaveLineaComanda), lineasModificadas As List(Of ComandaLines.ClaveLineaComanda), lineasBorradas As List(Of ComandaLines.ClaveLineaComanda), lineasAnuladas As List(Of ComandaLines.ClaveLineaComanda)
        Dim clave As ComandaLines.ClaveLineaComanda
        Dim impresorasBorradas As String
        Dim impresorasNuevas(), impresorasModificadas() As Char

        Dim impresorasTodas As String

        Dim nivelesNuevas As SortedSet(Of Decimal)
        Dim nivelesModificadas As SortedSet(Of Decimal)
        Dim nivelesBorradas As SortedSet(Of Decimal)

        Dim dsCocina As CapaDatosCocina.DsCocina
        Dim idEnvio As Integer
        Dim fechaEnvio As DateTime
        Dim articulos As List(Of ComandaLines.ClaveLineaComanda), menus As List(Of ComandaLines.ClaveLineaComanda)

        Dim esSuImpresora As Boolean
        Dim porTodas As Boolean

        Dim esHandy As Boolean
        Dim codigoImpresora As Integer, impresoraAux As DsTerminales.Terminales_Impresoras_AuxiliaresRow

        If _parametrosTerminal Is Nothing Then Return True
        If _parametrosTerminal.RowState = DataRowState.Detached OrElse _parametrosTerminal.RowState = DataRowState.Deleted Then Return True
        ' Lin(1) must exist, because every later Select on the live order and on the baseline
        ' reads it; the empty baseline copies the same set of tables.
        If pComanda.Lin Is Nothing OrElse pComanda.Lin(1) Is Nothing Then Return True

        ' Menu changes are handled as cancellations and needs management as sales. After this
        ' mapping only Normal, Venta and AnularArticulosComanda go on; any other type returns True
        ' untouched.
        If pTipo = ModTiposTpv.TiposComanda.CambioMenu Then pTipo = ModTiposTpv.TiposComanda.AnularArticulosComanda
        If pTipo = ModTiposTpv.TiposComanda.GestionNecesidades Then pTipo = ModTiposTpv.TiposComanda.Venta

        If pTipo <> ModTiposTpv.TiposComanda.Normal AndAlso pTipo <> ModTiposTpv.TiposComanda.Venta AndAlso pTipo <> ModTiposTpv.TiposComanda.AnularArticulosComanda Then Return True

        ' A reprint always goes out, even when the terminal has auxiliary printing turned off.
        If pReimprimir Then pForzar = True
        If _parametrosTerminal.Impresora_Auxiliar = False AndAlso pForzar = False Then Return False

        comandaAnterior = Nothing : comandaActual = Nothing
        ' comandaActual is pComanda itself. comandaAnterior is the stored version, or an empty
        ' order the first time, so on a first send every line comes out as new.
        _gestorComandas.ObtenerComandas(pComanda, comandaAnterior, comandaActual)

        lineasAnterior = comandaAnterior.ObtenerTablaLineas() : lineasActual = comandaActual.ObtenerTablaLineas()

        lineasNuevas = New List(Of ComandaLines.ClaveLineaComanda) : lineasModificadas = New List(Of ComandaLines.ClaveLineaComanda)
        lineasBorradas = New List(Of ComandaLines.ClaveLineaComanda) : lineasAnuladas = New List(Of ComandaLines.ClaveLineaComanda)


        ' Keys with IdLinea 0 stand for an article whose Linea is IdComanda. Any other key is a
        ' menu component (Linea_Comanda = IdComanda, Linea = IdLinea), as the loops below read
        ' them.
        CompararLineas(lineasAnterior, lineasActual, lineasNuevas, lineasModificadas, lineasBorradas, lineasAnuladas)

        ' Nothing changed: confirm the send and return without building tickets.
        If lineasNuevas.Count <= 0 AndAlso lineasModificadas.Count <= 0 AndAlso lineasBorradas.Count <= 0 AndAlso lineasAnuladas.Count <= 0 Then
            pComanda.ConfirmarEnvio()
            Return False
        End If

        ' Cancelled lines are flagged AnuladaAVoluntad on the stored version's rows and moved into
        ' the deletions. The deletion Selects take only flagged rows.
        For Each clave In lineasAnuladas

            If clave.IdLinea = 0 Then
                'Articulo
                For Each linea As DsComandas.Comandas_LineasRow In comandaAnterior.Lin(1).Select(String.Format("Linea = {0}", clave.IdComanda))
                    linea("AnuladaAVoluntad") = True
                Next
            Else
                'Menu
                For Each menu As DsComandas.Comandas_MenusRow In comandaAnterior.Lin(3).Select(String.Format("Linea_Comanda = {0} AND Linea = {1}", clave.IdComanda, clave.IdLinea))
                    menu("AnuladaAVoluntad") = True
                Next
            End If

            lineasBorradas.Add(clave)

        Next

        ' Printers that may also receive lines not assigned to them, used only when the terminal
        ' prints kitchen items on all printers.
        impresorasTodas = ""

        nivelesNuevas = New SortedSet(Of Decimal)
        nivelesModificadas = New SortedSet(Of Decimal)
        nivelesBorradas = New SortedSet(Of Decimal)


        ' Each call returns the printer characters of the given lines and adds their print levels
        ' to the set passed in.
        impresorasNuevas = comandaActual.ObtenerImpresoras(lineasNuevas, nivelesNuevas).ToString.ToCharArray
        impresorasModificadas = comandaActual.ObtenerImpresoras(lineasModificadas, nivelesModificadas).ToString.ToCharArray

        ' The result is dropped; this call only adds the previous rows' levels, which the change
        ' loop filters menu components by.
        comandaAnterior.ObtenerImpresoras(lineasModificadas, nivelesModificadas)

        ' Deleted lines may be gone from the live order, so their printers and levels come from
        ' the stored version.
        impresorasBorradas = comandaAnterior.ObtenerImpresoras(lineasBorradas, nivelesBorradas).ToString

        If _parametrosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras Then
            esHandy = _identificadorDispositivo.SoyHandy

            ' Each printer of the new and changed lines is checked against this terminal's
            ' auxiliary printer configuration for the current device type.
            For Each impresora As Char In ResponseParser.Instancia().QuitarRepetidos(New StringBuilder(New String(impresorasNuevas) & New String(impresorasModificadas))).ToString.ToCharArray
                codigoImpresora = ResponseParser.Instancia().CodigoImpresora(impresora)
                impresoraAux = _configTerminal.ObtenerImpresoraAuxiliar(codigoImpresora, pTerminal, esHandy)
                If impresoraAux IsNot Nothing Then
                    If impresoraAux.Codigo_Impresora <> 0 OrElse String.IsNullOrEmpty(impresoraAux.Diseno.Trim) = False OrElse String.IsNullOrEmpty(impresoraAux.Ruta_Monitor_Cocina) Then
                        impresorasTodas &= impresora
                    End If
                End If
            Next
        End If


        ' One dataset holds every ticket of this send, kept apart by Id. Each printer gets one Id
        ' for deletions and one for new items. For changes it gets one Id for articles plus one
        ' per level for menus.
        dsCocina = New CapaDatosCocina.DsCocina

        idEnvio = 0
        ' One timestamp for every header of this send; it also fills empty date columns.
        fechaEnvio = Date.Now
        articulos = Nothing
        menus = Nothing

        esSuImpresora = False
        porTodas = False

        Dim empleado As Decimal = 0
        Dim nombreEmpleado As String = ""

        ' The sending employee is the live order's last employee, or the stored version's when the
        ' live one has none. With neither, the values are 0 and "".
        If pComanda.HayDatos() AndAlso pComanda.Cabecera.Empleado_Ultimo > 0 Then
            empleado = pComanda.Cabecera.Empleado_Ultimo
            nombreEmpleado = EmployeeMaintenance.ObtenerNombreEmpleado(pComanda.Cabecera.Empleado_Ultimo)
        ElseIf comandaAnterior.HayDatos() AndAlso comandaAnterior.Cabecera.Empleado_Ultimo > 0 Then
            empleado = comandaAnterior.Cabecera.Empleado_Ultimo
            nombreEmpleado = EmployeeMaintenance.ObtenerNombreEmpleado(comandaAnterior.Cabecera.Empleado_Ultimo)
        End If


        ' Deletion section: one Id per printer character holds all levels, with rows taken from
        ' the stored version.
        If lineasBorradas.Count > 0 And impresorasBorradas.Length > 0 Then
            articulos = lineasBorradas.FindAll(AddressOf EsArticulo)
            menus = lineasBorradas.FindAll(AddressOf EsMenu)

            For Each impresora As Char In impresorasBorradas
                idEnvio += 1
                For Each nivelImpresion As Decimal In nivelesBorradas
                    Dim nivel As Integer = System.Convert.ToInt32(nivelImpresion)
                    If articulos.Count > 0 Then
                        'DO Article
                        For Each linea As DsComandas.Comandas_LineasRow In comandaAnterior.Lin(1).Select(String.Format("Imp_Aux <> '' AND  {0} = True  AND Nivel_Impresion = {1} AND Tipo_Desglose <> {2} ", "AnuladaAVoluntad", nivel, 1), _ordenLineas)
                            Dim claveLinea As ComandaLines.ClaveLineaComanda = Nothing
                            With claveLinea
                                .IdComanda = System.Convert.ToInt32(linea.Linea)
                                .IdLinea = 0
                            End With
                            If articulos.Contains(claveLinea) Then

                                ' A line goes to the printers in its Imp_Aux. With the
                                ' all-printers option it also goes to any printer in
                                ' impresorasTodas, but it is highlighted only on its own printers.
                                esSuImpresora = linea.Imp_Aux.Contains(impresora)

                                porTodas = False
                                If esSuImpresora = False Then
                                    If _parametrosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras Then
                                        porTodas = impresorasTodas.Contains(impresora)
                                    End If
                                End If
                                If esSuImpresora OrElse porTodas Then

                                    Dim yaEnviada As Boolean = False
                                    ' Zero printed units makes the full quantity print. With unit
                                    ' control and the line still in the live order, the live units
                                    ' are subtracted instead: 5 before and 3 now prints 2, marked
                                    ' as a unit change with 3 left. Equal units print nothing.
                                    linea.Uds_Impre_Cocina = 0
                                    Dim unidadesEnComanda As Decimal = 0
                                    If _controlarUnidadesImpresas Then
                                        Dim lineasActuales() As DsComandas.Comandas_LineasRow = DirectCast(comandaActual.Lin(1).Select(String.Format("Linea = {0}", linea.Linea)), DsComandas.Comandas_LineasRow())
                                        yaEnviada = lineasActuales.Length > 0
                                        If yaEnviada Then
                                            linea.Uds_Impre_Cocina = lineasActuales(0).Unidades
                                            unidadesEnComanda = lineasActuales(0).Unidades
                                        End If
                                    End If

                                    CreaLineaEnvioCocina(comandaAnterior, linea, dsCocina, idEnvio, nivel, esSuImpresora AndAlso _parametrosTerminal.Destacar_Articulos_En_Cocina, False, False, yaEnviada, unidadesEnComanda)
                                End If
                            End If
                        Next
                    End If
                    ' Deleted menu components follow the same printer rules as articles, selected
                    ' by the AnuladaAVoluntad flag and level.
                    If menus.Count > 0 Then
                        'DO MENU
                        Dim lineaComanda As DsComandas.Comandas_LineasRow = Nothing

                        For Each menu As DsComandas.Comandas_MenusRow In comandaAnterior.Lin(3).Select(String.Format("{0} = True AND Imp_Aux <> '' AND Nivel_Impresion = {1}", "AnuladaAVoluntad", nivel), _ordenLineas)
                            Dim claveLinea As ComandaLines.ClaveLineaComanda = Nothing
                            With claveLinea
                                .IdComanda = System.Convert.ToInt32(menu.Linea_Comanda)
                                .IdLinea = System.Convert.ToInt32(menu.Linea)
                            End With
                            If menus.Contains(claveLinea) Then
                                esSuImpresora = menu.Imp_Aux.Contains(impresora)
                                porTodas = False
                                If esSuImpresora = False Then
                                    If _parametrosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras Then
                                        porTodas = impresorasTodas.Contains(impresora)
                                    End If
                                End If
                                If esSuImpresora OrElse porTodas Then
                                    ' The parent order line is looked up only when Linea_Comanda
                                    ' changes from the previous component; it must exist in the
                                    ' stored version or indexing (0) fails.
                                    If lineaComanda Is Nothing OrElse lineaComanda.Linea <> menu.Linea_Comanda Then lineaComanda = DirectCast(comandaAnterior.Lin(1).Select(String.Format("Linea = {0}", menu.Linea_Comanda))(0), DsComandas.Comandas_LineasRow)
                                    Dim yaEnviado As Boolean = False
                                    menu.Uds_Impre_Cocina = 0
                                    Dim unidadesEnComanda As Decimal = 0
                                    If _controlarUnidadesImpresas Then
                                        Dim menusActuales() As DsComandas.Comandas_MenusRow = DirectCast(comandaActual.Lin(3).Select(String.Format("Linea_Comanda = {0}  AND Linea = {1}", menu.Linea_Comanda, menu.Linea)), DsComandas.Comandas_MenusRow())
                                        yaEnviado = menusActuales.Length > 0
                                        If yaEnviado Then
                                            menu.Uds_Impre_Cocina = menusActuales(0).Unidades
                                            unidadesEnComanda = menusActuales(0).Unidades
                                        End If
                                    End If


                                    CreaLineaEnvioCocinaMenu(comandaAnterior, menu, lineaComanda, dsCocina, idEnvio, nivel, esSuImpresora AndAlso _parametrosTerminal.Destacar_Articulos_En_Cocina, False, False, yaEnviado, unidadesEnComanda)

                                End If
                            End If
                        Next
                    End If
                Next

                ' A header is written only if some line landed under this printer's Id. A printer
                ' whose lines all had zero units gets no ticket.
                If dsCocina.Cocina_Nivel.Select(String.Format("Id={0}", idEnvio)).Length > 0 Then
                    Dim codigo As Integer = ResponseParser.Instancia().CodigoImpresora(impresora)
                    CrearCabeceraCocina(dsCocina.Cocina_Cabecera, zClsImpresion.TiposEnvioCocina.Anulacion, empleado, nombreEmpleado, comandaAnterior, idEnvio, codigo, fechaEnvio)
                End If

            Next
        End If

        ' Change section: each changed line prints twice on the same ticket, once as the stored
        ' row and once as its twin from the live order, both with full units.
        If lineasModificadas.Count > 0 And impresorasModificadas.Length > 0 Then
            articulos = lineasModificadas.FindAll(AddressOf EsArticulo)
            menus = lineasModificadas.FindAll(AddressOf EsMenu)

            For Each impresora As Char In impresorasModificadas
                idEnvio += 1
                ' The first Id of this printer; the header loop below runs from here to the last
                ' menu Id.
                Dim idArticulos As Integer = idEnvio
                If articulos.Count > 0 Then
                    'DO Article
                    For Each linea As DsComandas.Comandas_LineasRow In comandaAnterior.Lin(1).Select(String.Format("Imp_Aux <> '' AND Tipo_Desglose <> {0}", 1), _ordenLineas)
                        Dim claveLinea As ComandaLines.ClaveLineaComanda = Nothing
                        With claveLinea
                            .IdComanda = System.Convert.ToInt32(linea.Linea)
                            .IdLinea = 0
                        End With
                        If articulos.Contains(claveLinea) Then

                            esSuImpresora = linea.Imp_Aux.Contains(impresora)

                            porTodas = False
                            If esSuImpresora = False Then
                                If _parametrosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras Then
                                    porTodas = impresorasTodas.Contains(impresora)
                                End If
                            End If
                            If esSuImpresora OrElse porTodas Then
                                Dim destacar As Boolean = esSuImpresora AndAlso _parametrosTerminal.Destacar_Articulos_En_Cocina
                                CreaLineaEnvioCocina(comandaAnterior, linea, dsCocina, idEnvio, System.Convert.ToInt32(linea.Nivel_Impresion), destacar, True, False, False, linea.Unidades)

                                'lineas gemelas
                                Dim lineasSustitutas() As DsComandas.Comandas_LineasRow = DirectCast(comandaActual.Lin(1).Select(String.Format("Linea = {0}", linea.Linea)), DsComandas.Comandas_LineasRow())
                                If lineasSustitutas.Length > 0 Then
                                    CreaLineaEnvioCocina(comandaActual, lineasSustitutas(0), dsCocina, idEnvio, System.Convert.ToInt32(lineasSustitutas(0).Nivel_Impresion), destacar, True, True, False, lineasSustitutas(0).Unidades)
                                End If

                            End If
                        End If
                    Next
                End If

                ' Changed menu components go level by level, over the levels of both versions.
                For Each nivelImpresion As Decimal In nivelesModificadas

                    Dim nivel As Integer = System.Convert.ToInt32(nivelImpresion)

                    If menus.Count > 0 Then
                        ' A fresh Id for each level whenever there are menu changes at all, even
                        ' if no component of that level reaches this printer.
                        idEnvio += 1
                        'DO MENU
                        Dim lineaComanda As DsComandas.Comandas_LineasRow = Nothing
                        For Each menu As DsComandas.Comandas_MenusRow In comandaAnterior.Lin(3).Select(String.Format("Imp_Aux <> '' AND Nivel_Impresion = {0}", nivel), _ordenLineas)
                            Dim claveLinea As ComandaLines.ClaveLineaComanda = Nothing
                            With claveLinea
                                .IdComanda = System.Convert.ToInt32(menu.Linea_Comanda)
                                .IdLinea = System.Convert.ToInt32(menu.Linea)
                            End With

                            If menus.Contains(claveLinea) Then
                                esSuImpresora = menu.Imp_Aux.Contains(impresora)
                                porTodas = False
                                If esSuImpresora = False Then
                                    If _parametrosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras Then
                                        porTodas = impresorasTodas.Contains(impresora)
                                    End If
                                End If

                                If esSuImpresora OrElse porTodas Then

                                    Dim destacar As Boolean = esSuImpresora AndAlso _parametrosTerminal.Destacar_Articulos_En_Cocina

                                    If lineaComanda Is Nothing OrElse lineaComanda.Linea <> menu.Linea_Comanda Then lineaComanda = DirectCast(comandaAnterior.Lin(1).Select(String.Format("Linea = {0}", menu.Linea_Comanda))(0), DsComandas.Comandas_LineasRow)

                                    ' Same pairing as for articles: the stored component keeps its
                                    ' Linea with the negated one as change marker, and its live
                                    ' twin gets the negated Linea.
                                    CreaLineaEnvioCocinaMenu(comandaAnterior, menu, lineaComanda, dsCocina, idEnvio, System.Convert.ToInt32(menu.Nivel_Impresion), destacar, True, False, False, menu.Unidades)

                                    'lineas gemelas
                                    Dim menusSustitutos() As DsComandas.Comandas_MenusRow = DirectCast(comandaActual.Lin(3).Select(String.Format("Linea_Comanda = {0}  AND Linea = {1}", menu.Linea_Comanda, menu.Linea)), DsComandas.Comandas_MenusRow())
                                    If menusSustitutos.Length > 0 Then
                                        CreaLineaEnvioCocinaMenu(comandaActual, menusSustitutos(0), lineaComanda, dsCocina, idEnvio, System.Convert.ToInt32(menusSustitutos(0).Nivel_Impresion), destacar, True, True, False, menusSustitutos(0).Unidades)
                                    End If

                                End If
                            End If
                        Next

                    End If
                Next

                ' The articles and the menus of each level went under Ids of their own, so each of
                ' this printer's Ids that got lines gets its header.
                For id As Integer = idArticulos To idEnvio
                    If dsCocina.Cocina_Nivel.Select(String.Format("Id={0}", id)).Length > 0 Then
                        Dim codigo As Integer = ResponseParser.Instancia().CodigoImpresora(impresora)
                        CrearCabeceraCocina(dsCocina.Cocina_Cabecera, zClsImpresion.TiposEnvioCocina.Cambio, empleado, nombreEmpleado, comandaActual, id, codigo, fechaEnvio)
                    End If
                Next

            Next
        End If

        ' New-item section: rows from the live order, one Id per printer holding all levels.
        If lineasNuevas.Count > 0 And impresorasNuevas.Length > 0 Then
            articulos = lineasNuevas.FindAll(AddressOf EsArticulo)
            menus = lineasNuevas.FindAll(AddressOf EsMenu)


            For Each impresora As Char In impresorasNuevas
                idEnvio += 1

                For Each nivelImpresion As Decimal In nivelesNuevas
                    Dim nivel As Integer = System.Convert.ToInt32(nivelImpresion)

                    If articulos.Count > 0 Then
                        'DO Article
                        For Each linea As DsComandas.Comandas_LineasRow In comandaActual.Lin(1).Select(String.Format("Imp_Aux <> '' AND Nivel_Impresion = {0}  AND Tipo_Desglose <> {1}", nivel, 1), _ordenLineas)
                            Dim claveLinea As ComandaLines.ClaveLineaComanda = Nothing
                            With claveLinea
                                .IdComanda = System.Convert.ToInt32(linea.Linea)
                                .IdLinea = 0

                            End With
                            If articulos.Contains(claveLinea) Then

                                esSuImpresora = linea.Imp_Aux.Contains(impresora)

                                porTodas = False
                                If esSuImpresora = False Then
                                    If _parametrosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras Then
                                        porTodas = impresorasTodas.Contains(impresora)
                                    End If
                                End If
                                If esSuImpresora OrElse porTodas Then
                                    Dim yaEnviada As Boolean = False
                                    ' A reprint zeroes the printed units so everything prints
                                    ' again. Otherwise, with unit control and the line present
                                    ' before, the previous units count as printed: 2 before and 5
                                    ' now prints 3, flagged as already sent.
                                    If pReimprimir Then
                                        linea.Uds_Impre_Cocina = 0
                                    Else
                                        If _controlarUnidadesImpresas Then
                                            'si destacamos el articulo  como generado anteriomrnete en cocina si es el caso
                                            Dim lineasAnteriores() As DsComandas.Comandas_LineasRow = DirectCast(comandaAnterior.Lin(1).Select(String.Format("Linea = {0}", linea.Linea)), DsComandas.Comandas_LineasRow())
                                            yaEnviada = lineasAnteriores.Length > 0
                                            If yaEnviada Then
                                                linea.Uds_Impre_Cocina = lineasAnteriores(0).Unidades
                                            End If
                                        End If
                                    End If

                                    CreaLineaEnvioCocina(comandaActual, linea, dsCocina, idEnvio, nivel, esSuImpresora AndAlso _parametrosTerminal.Destacar_Articulos_En_Cocina, False, False, yaEnviada, linea.Unidades)

                                End If
                            End If
                        Next
                    End If

                    If menus.Count > 0 Then
                        'DO MENU
                        Dim lineaComanda As DsComandas.Comandas_LineasRow = Nothing
                        For Each menu As DsComandas.Comandas_MenusRow In comandaActual.Lin(3).Select(String.Format("Imp_Aux <> '' AND Nivel_Impresion = {0}", nivel), _ordenLineas)
                            Dim claveLinea As ComandaLines.ClaveLineaComanda = Nothing
                            With claveLinea
                                .IdComanda = System.Convert.ToInt32(menu.Linea_Comanda)
                                .IdLinea = System.Convert.ToInt32(menu.Linea)
                            End With

                            If menus.Contains(claveLinea) Then

                                esSuImpresora = menu.Imp_Aux.Contains(impresora)

                                porTodas = False
                                If esSuImpresora = False Then
                                    If _parametrosTerminal.Impresion_Cocina_En_Todas_Las_Impresoras Then
                                        porTodas = impresorasTodas.Contains(impresora)
                                    End If
                                End If
                                If esSuImpresora OrElse porTodas Then

                                    If lineaComanda Is Nothing OrElse lineaComanda.Linea <> menu.Linea_Comanda Then lineaComanda = DirectCast(comandaActual.Lin(1).Select(String.Format("Linea = {0}", menu.Linea_Comanda))(0), DsComandas.Comandas_LineasRow)

                                    Dim yaEnviado As Boolean = False
                                    ' For menu components, unit control only flags the component
                                    ' as already sent; Uds_Impre_Cocina is not taken from the
                                    ' stored version here.
                                    If pReimprimir Then
                                        menu.Uds_Impre_Cocina = 0
                                    Else
                                        If _controlarUnidadesImpresas Then
                                            'si destacamos el articulo  como generado anteriomrnete en cocina si es el caso
                                            yaEnviado = DirectCast(comandaAnterior.Lin(3).Select(String.Format("Linea_Comanda = {0}  AND Linea = {1}", menu.Linea_Comanda, menu.Linea)), DsComandas.Comandas_MenusRow()).Length > 0

                                        End If

                                    End If

                                    CreaLineaEnvioCocinaMenu(comandaActual, menu, lineaComanda, dsCocina, idEnvio, nivel, esSuImpresora AndAlso _parametrosTerminal.Destacar_Articulos_En_Cocina, False, False, yaEnviado, menu.Unidades)

                                End If
                            End If
                        Next
                    End If
                Next

                ' New-item headers are built from the live order, deletion headers from the stored
                ' version.
                If dsCocina.Cocina_Nivel.Select(String.Format("Id={0}", idEnvio)).Length > 0 Then
                    Dim codigo As Integer = ResponseParser.Instancia().CodigoImpresora(impresora)
                    CrearCabeceraCocina(dsCocina.Cocina_Cabecera, zClsImpresion.TiposEnvioCocina.Normal, empleado, nombreEmpleado, comandaActual, idEnvio, codigo, fechaEnvio)
                End If

            Next
        End If

        ' Deliver first, then confirm and store this state as the baseline, so the next call
        ' prints only what changes from here. Monitor exceptions are caught and design errors come
        ' back as text, so those failures still reach registration.
        ProcesoImprimirCocina(dsCocina, pReimprimir, pTerminal)

        pComanda.ConfirmarEnvio()
        RegistrarEnvioCocina(pComanda)

        Return True

    End Function

    ''' <summary>
    ''' Adds one order line to ticket pId at level pNivel, with its comments, fastfood items,
    ''' supplements and packs. Without pCambio the units are Unidades minus Uds_Impre_Cocina; with
    ''' it the full units print and the signed line number pairs old and replacement rows. Zero
    ''' units add nothing, not even the level.
    ''' </summary>
    Private Sub CreaLineaEnvioCocina(pComan As Order2, pLinea As DsComandas.Comandas_LineasRow, ByRef pDsCocina As CapaDatosCocina.DsCocina, pId As Integer, pNivel As Integer, pDestacar As Boolean, pCambio As Boolean, pSustituta As Boolean, pEsCambioUnidades As Boolean, pUnidadesEnComanda As Decimal)

        Dim lineaEnvio As Decimal = pLinea.Linea
        Dim lineaSustituida As Decimal = 0
        Dim unidades As Decimal
        If pCambio Then
            unidades = pLinea.Unidades
            If pSustituta Then lineaEnvio = -pLinea.Linea Else lineaSustituida = -pLinea.Linea
        Else
            unidades = pLinea.Unidades - pLinea.Uds_Impre_Cocina
        End If

        If unidades = 0 Then Return

        Dim lineaCocina As CapaDatosCocina.DsCocina.Cocina_LineasRow

        ' The (Id, Nivel) row is created on first use. Its presence is what makes
        ' EnviarImpresorasAuxiliares write a header for the Id.
        If pDsCocina.Cocina_Nivel.FindByIdNivel(pId, pNivel) Is Nothing Then
            Dim nivelCocina As CapaDatosCocina.DsCocina.Cocina_NivelRow
            nivelCocina = pDsCocina.Cocina_Nivel.NewCocina_NivelRow
            nivelCocina.Id = pId : nivelCocina.Nivel = pNivel
            pDsCocina.Cocina_Nivel.AddCocina_NivelRow(nivelCocina)
        End If
        ' lineaCocina.Linea is the key every child row below hangs on; it is negative for a
        ' replacement row.
        lineaCocina = pDsCocina.Cocina_Lineas.AddCocina_LineasRow(pId, pNivel, lineaEnvio, unidades, pUnidadesEnComanda, pLinea.Descripcion_Cocina, pLinea.Descripcion_Ticket, pLinea.Precio, pLinea.Total_Linea, Not (pLinea.Tipo_Desglose = 1), pEsCambioUnidades, pDestacar, lineaSustituida, pLinea.Submesa)

        ' Comments of the line itself: Tipo_Desglose 0 and Linea_Desglose 0.
        For Each comentario As DsComandas.Comandas_ComentariosRow In pComan.Lin(2).Select(String.Format("Linea_Comandas = {0} AND Tipo_Desglose = 0 AND Linea_Desglose = 0", pLinea.Linea), _ordenComentarios)
            pDsCocina.Cocina_Comentarios_Lineas.AddCocina_Comentarios_LineasRow(pId, lineaCocina.Linea, comentario.Linea, comentario.Unidades, comentario.Descripcion)
        Next

        ' Half-and-half item: both halves and an optional common base are listed as title rows
        ' (units 1, flag True) followed by their items. All of them are numbered by one running
        ' orden counter.
        If pLinea.PLU_Mitad2 > 0 AndAlso pLinea.Tipo_Desglose = 2 Then
            'miro si tengo fastfood
            Dim orden As Integer = 0
            Dim hayBaseComun As Boolean = False
            Dim descripcion As String

            ' Mitad_Base_Comun names the half used as the common base: 1 takes Descripcion_Base,
            ' any other positive value Descripcion_Auxiliar. Example with base 1 holding two
            ' items: title at 0, base name at 1, items at 2 and 3, half 1 title at 4.
            If pLinea.Mitad_Base_Comun > 0 Then
                'hay una mitad base comun
                pDsCocina.Cocina_Fastfood.AddCocina_FastfoodRow(pId, lineaCocina.Linea, orden, 1, Traduc(3110), True)
                orden += 1

                If pLinea.Mitad_Base_Comun = 1 Then
                    descripcion = pLinea.Descripcion_Base.Trim
                Else
                    descripcion = pLinea.Descripcion_Auxiliar.Trim
                End If
                pDsCocina.Cocina_Fastfood.AddCocina_FastfoodRow(pId, lineaCocina.Linea, orden, 1, descripcion, True)

                Dim filtroBase As String
                ' With IncluirFijos the base lists all its items; otherwise it lists only its
                ' fixed items with zero units.
                If IncluirFijos Then
                    filtroBase = String.Format("Linea_Comanda = {0} AND Mitad = {1}", pLinea.Linea, pLinea.Mitad_Base_Comun)
                Else
                    filtroBase = String.Format("Linea_Comanda = {0} AND Mitad = {1} AND Es_fijo = 'True' AND Unidades = 0", pLinea.Linea, pLinea.Mitad_Base_Comun)
                End If

                For Each fastfood As DsComandas.Comandas_FastfoodRow In pComan.Lin(5).Select(filtroBase, _ordenFastfood)
                    orden += 1
                    pDsCocina.Cocina_Fastfood.AddCocina_FastfoodRow(pId, lineaCocina.Linea, orden, fastfood.Unidades, fastfood.Descripcion, False)
                Next

                hayBaseComun = True

            End If

            For mitad As Integer = 1 To 2

                orden += 1
                If mitad = 1 Then
                    descripcion = pLinea.Descripcion_Base.Trim
                Else
                    descripcion = pLinea.Descripcion_Auxiliar.Trim
                End If
                pDsCocina.Cocina_Fastfood.AddCocina_FastfoodRow(pId, lineaCocina.Linea, orden, 1, descripcion, True)
                Dim filtroMitad As String = String.Format("Linea_Comanda = {0}  AND Mitad = {1}", pLinea.Linea, mitad)
                ' With a common base, the halves list only non-fixed items. Without one and with
                ' IncluirFijos False, fixed items that have units are left out.
                If hayBaseComun Then filtroMitad &= " AND Es_fijo = 'False'" Else If IncluirFijos = False Then filtroMitad &= " And (Es_fijo = 'False' OR Unidades = 0)"

                For Each fastfood As DsComandas.Comandas_FastfoodRow In pComan.Lin(5).Select(filtroMitad, _ordenFastfood)
                    orden += 1
                    pDsCocina.Cocina_Fastfood.AddCocina_FastfoodRow(pId, lineaCocina.Linea, orden, fastfood.Unidades, fastfood.Descripcion, False)
                Next

            Next

        Else

            ' Not a half-and-half: items use their own Linea as order instead of the running
            ' counter.
            Dim filtro As String
            If IncluirFijos Then
                filtro = String.Format("Linea_Comanda = {0}", pLinea.Linea)
            Else
                filtro = String.Format("Linea_Comanda = {0} AND (Es_fijo = False OR Unidades = 0)", pLinea.Linea)
            End If

            For Each fastfood As DsComandas.Comandas_FastfoodRow In pComan.Lin(5).Select(filtro, _ordenFastfood)
                pDsCocina.Cocina_Fastfood.AddCocina_FastfoodRow(pId, lineaCocina.Linea, fastfood.Linea, fastfood.Unidades, fastfood.Descripcion, False)
            Next

        End If

        ' Supplements of the line itself (Linea_Desglose 0, not menu supplements), each followed
        ' by its comments (Tipo_Desglose 3, Linea_Desglose = the supplement's line).
        For Each suplemento As DsComandas.Comandas_SuplementosRow In pComan.Lin(4).Select(String.Format("Linea_Comandas = {0} AND Linea_Desglose = 0 AND Suplemento_De_Menu = False", pLinea.Linea), _ordenLineas)

            Dim suplementoCocina As CapaDatosCocina.DsCocina.Cocina_SuplementosRow = pDsCocina.Cocina_Suplementos.AddCocina_SuplementosRow(pId, lineaCocina.Linea, suplemento.Linea, suplemento.Unidades, suplemento.Descripcion_Cocina)

            For Each comentario As DsComandas.Comandas_ComentariosRow In pComan.Lin(2).Select(String.Format("Linea_Comandas = {0} AND Tipo_Desglose = {1} AND Linea_Desglose = {2}", pLinea.Linea, 3, suplemento.Linea), _ordenComentarios)
                pDsCocina.Cocina_Comentarios_Suplementos.AddCocina_Comentarios_SuplementosRow(pId, lineaCocina.Linea, suplementoCocina.Linea, comentario.Linea, comentario.Unidades, comentario.Descripcion)
            Next

        Next

        ' Packs of the line, each followed by the supplements whose Linea_Desglose points at that
        ' pack.
        For Each pack As DsComandas.Comandas_PacksRow In pComan.Lin(8).Select(String.Format("Linea_Comanda = {0}", pLinea.Linea), _ordenPacks)
            pDsCocina.Cocina_Packs.AddCocina_PacksRow(pId, lineaCocina.Linea, pack.Linea, pack.Unidades, pack.Descripcion_Cocina, False)
            For Each suplementoPack As DsComandas.Comandas_SuplementosRow In pComan.Lin(4).Select(String.Format("Linea_Comandas = {0} AND Linea_Desglose = {1} AND Suplemento_De_Menu = False", pack.Linea_Comanda, pack.Linea), _ordenLineas)
                pDsCocina.Cocina_Suplementos_Packs.AddCocina_Suplementos_PacksRow(pId, lineaCocina.Linea, suplementoPack.Linea_Desglose, suplementoPack.Linea, suplementoPack.Unidades, suplementoPack.Descripcion_Cocina)
            Next
        Next


    End Sub


    ''' <summary>
    ''' The version of each order last sent to the kitchen, by the order's key (ClaveMonitor). An order not
    ''' sent yet compares against an empty order with the same tables.
    ''' </summary>
    Private NotInheritable Class GestorComandas
        Private ReadOnly _enviadas As New Dictionary(Of String, Order2)

        Public Sub ObtenerComandas(ByVal pComanda As Order2, ByRef pAnterior As Order2, ByRef pActual As Order2)
            ' pActual is the caller's own object, so Uds_Impre_Cocina values set during a send
            ' land on the live order.
            pActual = pComanda
            If Not _enviadas.TryGetValue(pComanda.ClaveMonitor, pAnterior) Then pAnterior = Copia(pComanda, False)
        End Sub

        Public Sub Registrar(ByVal pComanda As Order2)
            ' Replaces any earlier entry for the same key, so the baseline is always the latest
            ' send.
            _enviadas(pComanda.ClaveMonitor) = Copia(pComanda, True)
        End Sub

        Private Shared Function Copia(ByVal pComanda As Order2, ByVal pConDatos As Boolean) As Order2
            ' The constructor flags give which of Lin(1) to Lin(9) exist, so the copy has the same
            ' tables and later Selects on it find them.
            Dim copiaComanda As New Order2(pComanda.Lin(1) IsNot Nothing, pComanda.Lin(2) IsNot Nothing, pComanda.Lin(3) IsNot Nothing, pComanda.Lin(4) IsNot Nothing,
                                           pComanda.Lin(5) IsNot Nothing, pComanda.Lin(6) IsNot Nothing, pComanda.Lin(7) IsNot Nothing, pComanda.Lin(8) IsNot Nothing,
                                           pComanda.Lin(9) IsNot Nothing)
            ' Only Registrar loads data; ObtenerComandas wants an empty baseline, against which
            ' every line counts as new.
            If pConDatos Then copiaComanda.DataSet_MtoLeer(pComanda.DataSet_Crear("DsComandas"))
            Return copiaComanda
        End Function
    End Class

    ''' <summary>
    ''' The order as sent is kept, so the next send prints only what changed since.
    ''' </summary>
    Private Sub RegistrarEnvioCocina(pComanda As Order2)
        _gestorComandas.Registrar(pComanda)
    End Sub

    ''' <summary>
    ''' Adds a menu component to the send: its menu line goes into Cocina_Lineas once per Id and
    ''' level (not as a main line), and the component hangs on it in Cocina_Menu with its comments
    ''' (Tipo_Desglose 1, Linea_Desglose = the component). Units and the negative line of a change
    ''' follow CreaLineaEnvioCocina. Menu rows have no highlight column, so pDestacar only reaches
    ''' the menu line.
    ''' </summary>
    Private Sub CreaLineaEnvioCocinaMenu(pComan As Order2, pMenu As DsComandas.Comandas_MenusRow, pLineaComanda As DsComandas.Comandas_LineasRow, ByRef pDsCocina As CapaDatosCocina.DsCocina, pId As Integer, pNivel As Integer, pDestacar As Boolean, pCambio As Boolean, pSustituta As Boolean, pEsCambioUnidades As Boolean, pUnidadesEnComanda As Decimal)

        Dim lineaEnvio As Decimal = pMenu.Linea
        Dim lineaSustituida As Decimal = 0
        Dim unidades As Decimal
        If pCambio Then
            unidades = pMenu.Unidades
            If pSustituta Then lineaEnvio = -pMenu.Linea Else lineaSustituida = -pMenu.Linea
        Else
            unidades = pMenu.Unidades - pMenu.Uds_Impre_Cocina
        End If

        If unidades = 0 Then Return

        If pDsCocina.Cocina_Nivel.FindByIdNivel(pId, pNivel) Is Nothing Then
            Dim nivelCocina As CapaDatosCocina.DsCocina.Cocina_NivelRow
            nivelCocina = pDsCocina.Cocina_Nivel.NewCocina_NivelRow
            nivelCocina.Id = pId : nivelCocina.Nivel = pNivel
            pDsCocina.Cocina_Nivel.AddCocina_NivelRow(nivelCocina)
        End If
        ' The parent line is added once per Id, level and Linea, by whichever component comes
        ' first. Its units fill both unit columns and it carries no change markers.
        If pDsCocina.Cocina_Lineas.Select(String.Format("Id = {0} AND Nivel = {1} AND Linea = {2}", pId, pNivel, pLineaComanda.Linea)).Length = 0 Then
            pDsCocina.Cocina_Lineas.AddCocina_LineasRow(pId, pNivel, pLineaComanda.Linea, pLineaComanda.Unidades, pLineaComanda.Unidades, pLineaComanda.Descripcion_Cocina, pLineaComanda.Descripcion_Ticket, pLineaComanda.Precio, pLineaComanda.Total_Linea, False, False, pDestacar, 0, pLineaComanda.Submesa)
        End If

        Dim menuCocina As CapaDatosCocina.DsCocina.Cocina_MenuRow = DirectCast(pDsCocina.Cocina_Menu.NewRow, CapaDatosCocina.DsCocina.Cocina_MenuRow)
        menuCocina.Id = pId : menuCocina.Nivel = pNivel : menuCocina.Linea_Cocina = pLineaComanda.Linea : menuCocina.Linea = lineaEnvio
        menuCocina.Unidades = unidades : menuCocina.UnidadesEnComanda = pUnidadesEnComanda : menuCocina.Descripcion = pMenu.Descripcion_Cocina
        ' Linea_Cambio is set by column name; it holds the negated Linea for a stored component in
        ' a change, otherwise 0.
        menuCocina.EsCambioDeUnidades = pEsCambioUnidades : menuCocina("Linea_Cambio") = lineaSustituida
        pDsCocina.Cocina_Menu.Rows.Add(menuCocina)

        For Each comentario As DsComandas.Comandas_ComentariosRow In pComan.Lin(2).Select(String.Format("Linea_Comandas = {0} AND Tipo_Desglose = 1 AND Linea_Desglose = {1}", pMenu.Linea_Comanda, pMenu.Linea), _ordenComentarios)
            Dim comentarioCocina As CapaDatosCocina.DsCocina.Cocina_Comentarios_MenuRow = DirectCast(pDsCocina.Cocina_Comentarios_Menu.NewRow, CapaDatosCocina.DsCocina.Cocina_Comentarios_MenuRow)
            comentarioCocina.Id = pId : comentarioCocina.Nivel = pNivel : comentarioCocina.Linea_Cocina = pLineaComanda.Linea : comentarioCocina.Linea_Menu = lineaEnvio
            comentarioCocina.Linea = comentario.Linea : comentarioCocina.Unidades = comentario.Unidades : comentarioCocina.Descripcion = comentario.Descripcion
            pDsCocina.Cocina_Comentarios_Menu.Rows.Add(comentarioCocina)
        Next

    End Sub

    ''' <summary>
    ''' The header of one printer's ticket: the columns it shares by name with the order's header,
    ''' then the send's Id, type, printer, time and employee. Columns still empty take "" or 0, and
    ''' dates the send's time.
    ''' </summary>
    Private Sub CrearCabeceraCocina(pTabla As CapaDatosCocina.DsCocina.Cocina_CabeceraDataTable, pTipoEnvio As zClsImpresion.TiposEnvioCocina, pEmpleado As Decimal, pNombreEmpleado As String, pComanda As Order2, pId As Integer, pImpresora As Integer, pFecha As DateTime)

        Dim cabecera As CapaDatosCocina.DsCocina.Cocina_CabeceraRow = pTabla.NewCocina_CabeceraRow
        For Each columna As DataColumn In pTabla.Columns
            ' Copies each column Cocina_Cabecera shares by name with the order's header, when the
            ' order's value is not null.
            If pComanda.Cabecera.Table.Columns.Contains(columna.ColumnName) AndAlso Not pComanda.Cabecera.IsNull(columna.ColumnName) Then cabecera(columna) = pComanda.Cabecera(columna.ColumnName)
        Next
        ' These send fields overwrite anything copied above.
        cabecera.Id = pId : cabecera.Tipo_Envio = pTipoEnvio : cabecera.Impresora = pImpresora
        cabecera.Hora = pFecha : cabecera.Empleado_Envio = pEmpleado : cabecera.Nombre_Empleado_Envio = pNombreEmpleado
        If _configTerminal IsNot Nothing Then cabecera.Nombre_Terminal = _configTerminal.TerminalName
        ' The opening employee's name is resolved only when an opening employee came over from the
        ' order.
        If Not cabecera.IsNull("Empleado_Apertura") Then cabecera.Nombre_Empleado_Apertura = EmployeeMaintenance.ObtenerNombreEmpleado(cabecera.Empleado_Apertura)
        ' Afterwards no column is null: strings get "", dates pFecha, and other types 0 through
        ' Convert.ChangeType, so a Boolean becomes False.
        For Each columna As DataColumn In pTabla.Columns
            If cabecera.IsNull(columna) Then
                If columna.DataType Is GetType(String) Then
                    cabecera(columna) = ""
                ElseIf columna.DataType Is GetType(Date) Then
                    cabecera(columna) = pFecha
                Else
                    cabecera(columna) = System.Convert.ChangeType(0, columna.DataType)
                End If
            End If
        Next
        pTabla.AddCocina_CabeceraRow(cabecera)

    End Sub

    ''' <summary>
    ''' Hands the tickets of pDsCocina to each printer they name. The terminal's auxiliary printer
    ''' with that code sends them to its kitchen monitor (Ruta_Monitor_Cocina) and prints them with
    ''' its design on its printer (Codigo_Impresora); a code the terminal does not have is skipped.
    ''' A print error is shown through the message sender.
    ''' </summary>
    Private Sub ProcesoImprimirCocina(pDsCocina As CapaDatosCocina.DsCocina, pReimprimir As Boolean, pTerminal As Decimal)

        ' Distinct printer codes in ascending order, so a printer with several Ids, such as a
        ' deletion and a new ticket, receives the dataset once.
        Dim impresoras As New SortedSet(Of Integer)
        For Each cabecera As CapaDatosCocina.DsCocina.Cocina_CabeceraRow In pDsCocina.Cocina_Cabecera
            impresoras.Add(System.Convert.ToInt32(cabecera.Impresora))
        Next

        ' The whole dataset goes to each printer together with its code; the monitor service and
        ' the design get the code to pick that printer's headers.
        For Each codigo As Integer In impresoras
            Dim impresoraAux As DsTerminales.Terminales_Impresoras_AuxiliaresRow = _configTerminal.ObtenerImpresoraAuxiliar(codigo, pTerminal, _identificadorDispositivo.SoyHandy)
            If impresoraAux Is Nothing Then Continue For
            Dim mensajeError As String = ""

            If Not String.IsNullOrEmpty(impresoraAux.Ruta_Monitor_Cocina.Trim) Then
                Dim direccion As String = impresoraAux.Ruta_Monitor_Cocina.Trim
                Try
                    Dim binding As System.ServiceModel.Channels.Binding
                    ' The address scheme picks the WCF binding: net.tcp gets NetTcpBinding, any
                    ' other address BasicHttpBinding, both with default settings.
                    If direccion.StartsWith("net.tcp", StringComparison.OrdinalIgnoreCase) Then
                        binding = New System.ServiceModel.NetTcpBinding()
                    Else
                        binding = New System.ServiceModel.BasicHttpBinding()
                    End If
                    Dim cocina As New CocinaClient(binding, New System.ServiceModel.EndpointAddress(direccion))
                    cocina.ActualizarComanda(pDsCocina, codigo)
                    cocina.Close()
                Catch ex As Exception
                    mensajeError = ex.Message
                End Try
            End If

            ' Printing needs a printer code, a design name and a design provider. A design name
            ' the provider does not resolve prints nothing.
            If impresoraAux.Codigo_Impresora <> 0 AndAlso Not String.IsNullOrEmpty(impresoraAux.Diseno.Trim) AndAlso _proveedorDisenyos IsNot Nothing Then
                Dim disenyo As zClsImpresion = _proveedorDisenyos.DameDisenyo(impresoraAux.Diseno.Trim)
                If disenyo IsNot Nothing Then
                    Dim configuracion As New zClsImpresion.ConfiguracionImpresora(PrintSettings.DatosImpresora(impresoraAux.Codigo_Impresora))
                    Dim errorImpresion As String = disenyo.ImprimirCocina(pDsCocina, pDsCocina.Cocina_Cabecera, codigo, pReimprimir, _identificadorDispositivo, configuracion)
                    ' A print error replaces a monitor error, so each printer shows at most one
                    ' message.
                    If errorImpresion <> "" Then mensajeError = errorImpresion
                End If
            End If

            If mensajeError <> "" AndAlso _emisorMensajes IsNot Nothing Then _emisorMensajes.MessageBoxError(mensajeError)
        Next

    End Sub

End Class
