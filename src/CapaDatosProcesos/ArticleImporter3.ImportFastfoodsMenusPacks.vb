' Imports fast-food, menu and pack definitions from FATS header and line tables, then links each
' header's article to the definition just built. Each import loads its tables with LoadFatsTable
' and returns an error string if any table is Nothing; an empty string means it finished. Lines
' are matched to a header through a 13-character code key. Contador numbers the definitions 1, 2,
' 3… in header order and is used both as the definition code and as the value stored on the
' article. Most save failures are only written to WriteLog and the loop moves on, but a failed
' dish save in ImportMenus ends the import at once.
Imports CapaDatos.DsTiposImpuestos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports CapaDatos.DsArticulos
Imports CapaDatos.DsClientes
Imports CapaDatos.DsProveedores
Imports CapaDatos.DsTrabajadores
Imports CapaDatos.DsPreciosEspeciales
Imports CapaDatos.DsOfertas
Imports CapaDatos.DsComisiones
Imports CapaDatos.DsBarmansyCamareros
Imports CapaDatos.DsTarifasVenta
Imports CapaDatos.DsComposiciones
Imports CapaDatos.DsDocumentosCliente
Imports CapaDatos.DsDocumentosProveedor
Imports CapaDatos.DsConstantes_TareasAuditoria
Imports CapaDatos
Imports CapaDatos.DsDefinicionMenu
Imports CapaDatos.DsDefinicionPacks
Imports CapaDatos.DsDefinicionFastFood
Imports CapaDatos.DsProcesosContables
Imports CapaDatos.DsARQCASH
Imports CapaDatos.DsGruposTarifasVenta
Imports CapaDatos_Gestion
Imports ControlFiscal
Imports CapaDatos_Comunicaciones

Partial Public Class ArticleImporter3

#Region "Clases Importación FATS"

    ''' <summary>
    ''' Builds one fast-food definition per header row. The header supplies the description, choice
    ''' units, limit flag, rounding and five base prices, and the fixed and variable line tables
    ''' supply its articles. Fixed and variable lines share one line counter, so fixed lines come
    ''' first and variable lines continue the numbering after them.
    ''' </summary>
    Public Function ImportFastfoods() As String
        Dim FFc, FFf, FFv As New DataTable
        Dim RowFFc, RowFFf, RowFFv As DataRow
        Dim CabeceraFastFood As New DatarowFATS
        Dim Fastfood As New FastfoodDocument(True)
        Dim Articulos As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        Dim Contador As Integer
        Dim ContadorLin As Integer
        Dim Linea As DsFastFoods.DefinicionFastFood_LineasRow

        If Not _progressCallback Is Nothing Then _progressCallback("Importando Fastfoods...")

        FFc = LoadFatsTable(FATSFicheros.FastFoodCabecera, 1, 10)
        FFf = LoadFatsTable(FATSFicheros.FastFoodFijos, 1, 3)
        FFv = LoadFatsTable(FATSFicheros.FastFoodVariables, 1, 6)

        If FFc Is Nothing Then
            Return "Error cargando información FATS de Fastfoods cabecera"
        End If

        If FFf Is Nothing Then
            Return "Error cargando información FATS de Fastfoods fijos"
        End If

        If FFv Is Nothing Then
            Return "Error cargando información FATS de Fastfoods variables"
        End If

        ' Cuts C1 of every fixed and variable line to its first 13 characters so that it equals
        ' the header code used in the Select filters below. A C1 shorter than 13 characters makes
        ' Substring throw, which ends the import with an exception.
        For Each RowFFf In FFf.Select
            RowFFf.Item("C1") = RowFFf.Item("C1").ToString.Substring(0, 13)
        Next

        For Each RowFFv In FFv.Select
            RowFFv.Item("C1") = RowFFv.Item("C1").ToString.Substring(0, 13)
        Next

        WriteLog("--- FASTFOODS ---", 1)

        For Each RowFFc In FFc.Select
            ' CabeceraFastFood is also rebound to each fixed and variable line inside the loops
            ' below. Those rows were selected because their trimmed C1 equals the header code, so
            ' later reads of field 1 (the variable-line filter, the log text and Articulos.Leer)
            ' still return the header's code.
            CabeceraFastFood.Enlazar(RowFFc)

            Contador += 1

            If Not _progressCallback Is Nothing Then _progressCallback("Importando Fastfoods " & Contador & "...")

            ' The definition code is the running header count, not the FATS code. For example, the
            ' third header row becomes fast food 3.
            Fastfood.Nuevo(Contador)
            Fastfood.Cabecera.Descripcion = CabeceraFastFood.CampoString(2, 0)
            Fastfood.Cabecera.Unidades_eleccion = CabeceraFastFood.CampoDecimal(4, 0)
            Fastfood.Cabecera.Limitar_unidades = CabeceraFastFood.CampoLogico(5)
            Fastfood.Cabecera.Redondear_precio = CabeceraFastFood.CampoDecimal(6, 0)
            Fastfood.Cabecera.Precio_base1 = CabeceraFastFood.CampoDecimal(3, 0)
            Fastfood.Cabecera.Precio_base2 = CabeceraFastFood.CampoDecimal(7, 0)
            Fastfood.Cabecera.Precio_base3 = CabeceraFastFood.CampoDecimal(8, 0)
            Fastfood.Cabecera.Precio_base4 = CabeceraFastFood.CampoDecimal(9, 0)
            Fastfood.Cabecera.Precio_base5 = CabeceraFastFood.CampoDecimal(10, 0)
            ' These two values are fixed defaults and are not read from the FATS data.
            Fastfood.Cabecera.AplicarDtoDelArticulo = False
            Fastfood.Cabecera.Codigo_Perfil = 0

            For Each RowFFf In FFf.Select("C1='" & CabeceraFastFood.CampoString(1, 0) & "'")
                CabeceraFastFood.Enlazar(RowFFf)


                ContadorLin += 1
                ' Each line carries the header's Codigo and a line number that keeps counting from
                ' the fixed lines into the variable lines.
                Linea = Fastfood.Lin(1).NewRow
                Linea.Codigo = Contador
                Linea.Nlinea = ContadorLin
                Linea.Cod_articulo = CabeceraFastFood.CampoCodigo(2, 0)
                Linea.Es_fijo = True
                ' Fixed lines always count as one unit with zero base and additional amounts.
                Linea.Valor_unitario = 1
                Linea.Importe_base = 0
                Linea.Importe_adicional = 0
                ' A row with errors is logged and left out, and the header is still saved with its
                ' remaining lines.
                If Linea.HasErrors Then
                    WriteLog("Error al insertar articulo " & CabeceraFastFood.CampoCodigo(2, 0) & " de Fastfood", 1)
                Else
                    Fastfood.Lin(1).Rows.Add(Linea)
                End If
            Next
            For Each RowFFv In FFv.Select("C1='" & CabeceraFastFood.CampoString(1, 0) & "'")
                CabeceraFastFood.Enlazar(RowFFv)


                ContadorLin += 1
                Linea = Fastfood.Lin(1).NewRow
                Linea.Codigo = Contador
                Linea.Nlinea = ContadorLin
                Linea.Cod_articulo = CabeceraFastFood.CampoCodigo(2, 0)
                Linea.Es_fijo = False
                ' A unit value of zero in field 4 is read as 1.
                If CabeceraFastFood.CampoDecimal(4, 0) = 0 Then
                    Linea.Valor_unitario = 1
                Else
                    Linea.Valor_unitario = CabeceraFastFood.CampoDecimal(4, 0)
                End If
                ' When units are limited, a line may not ask for more units than the header
                ' allows. For example, a line value of 3 with Unidades_eleccion = 2 becomes 2. If
                ' Unidades_eleccion is 0, the value first drops to 0 and is then raised back to 1.
                If Fastfood.Cabecera.Limitar_unidades AndAlso Fastfood.Cabecera.Unidades_eleccion < Linea.Valor_unitario Then
                    Linea.Valor_unitario = Fastfood.Cabecera.Unidades_eleccion

                    If Linea.Valor_unitario = 0 Then
                        Linea.Valor_unitario = 1
                    End If

                    WriteLog("Valor Unitario del Fastfood " & Contador & "limitadas a unidades de elección", 1)
                End If

                Linea.Importe_base = CabeceraFastFood.CampoDecimal(5, 0)
                Linea.Importe_adicional = CabeceraFastFood.CampoDecimal(6, 0)
                If Linea.HasErrors Then
                    WriteLog("Error al insertar articulo " & CabeceraFastFood.CampoCodigo(2, 0) & " de Fastfood " & Contador, 1)
                Else
                    Fastfood.Lin(1).Rows.Add(Linea)
                End If
            Next
            ' A failed save is logged and the loop continues. The article link below is attempted
            ' whether or not this save succeeded.
            If Not Fastfood.Grabar(False, True, True, True) Then
                WriteLog("Fastfood " & CabeceraFastFood.CampoCodigo(1, 0) & " no generado." & Fastfood.CadenaExcepcion, 2)
            End If

            ' Resets the counter so the next fast food's lines start again at 1.
            ContadorLin = 0

            ' If the header code matches an existing article, that article gets the new fast-food
            ' code. If no article matches, nothing is logged.
            If Articulos.Leer(CabeceraFastFood.CampoCodigo(1, 0)) Then
                Articulos.Article.CodigoAsocFastFood = Contador
                If Not Articulos.Grabar(False, True, True, True) Then
                    WriteLog("Artículo Fastfood " & CabeceraFastFood.CampoCodigo(1, 0) & " no generado." & Articulos.CadenaExcepcion, 2)
                End If
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Imports menus in two passes. The first pass flags every article used in a menu line as a
    ''' menu dish and drops lines whose article is missing or cannot be saved. The second pass
    ''' creates dish-group records from the header's text fields, fills up to nine group slots on
    ''' the menu, adds the lines and links the header article.
    ''' </summary>
    Public Function ImportMenus() As String
        Dim MEc As New DataTable
        Dim RowMEc As DataRow
        Dim CabeceraMEnu As New DatarowFATS
        Dim CabeceraMEnu_linea As New DatarowFATS
        Dim lin As DataRow
        Dim Menu As New GroupHeaderValidator2(True, True)

        Dim Linea As CapaDatos.DsDefinicionMenu.DefinicionMenu_PlatosRow
        Dim Articulos As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        Dim Platos As New MenuItemDocument(False)
        Dim Contador, ContadorLin, Elemento, ContadorPlato As Integer
        Dim Nodos As New List(Of String)
        Dim Articulos_Lleidos As New List(Of Long)
        Dim Grupos As New List(Of Integer)

        Dim MEl As New DataTable

        If Not _progressCallback Is Nothing Then _progressCallback("Importando Menus...")

        MEc = LoadFatsTable(FATSFicheros.MenuCabecera, 1, 14)
        MEl = LoadFatsTable(FATSFicheros.MenuLineas, 1, 3)


        If MEc Is Nothing Then
            Return "Error cargando información FATS de Menus cabecera"
        End If

        If MEl Is Nothing Then
            Return "Error cargando información FATS de Menus  lineas"
        End If

        ' The Codigo column lets lines be selected by header code. Field 1 itself is left intact
        ' because its character at index 13 is read later as the group index.
        MEl.Columns.Add("Codigo")

        WriteLog("--- MENUS ---", 1)

        For Each lin In MEl.Select
            CabeceraMEnu_linea.Enlazar(lin)
            lin.Item("Codigo") = CabeceraMEnu_linea.CampoString(1, 13)
            ' Articulos_Lleidos records only articles that were saved successfully, so each good
            ' article is read and saved once. A missing or failing article is checked again, and
            ' its line deleted, every time it appears.
            If Not Articulos_Lleidos.Contains(CabeceraMEnu_linea.CampoCodigo(2, 0)) Then
                If Articulos.Leer(CabeceraMEnu_linea.CampoCodigo(2, 0)) Then
                    Articulos.Article.Es_PlatoDeMenu = True
                    If Not Articulos.Grabar(False, True, True, True) Then
                        WriteLog("Articulo " & CabeceraMEnu_linea.CampoCodigo(2, 0) & " incorrecto, no se importará", 1)
                        ' Delete only marks the row as deleted. The later MEl.Select uses the
                        ' default current-rows state, so deleted lines are not picked up for any
                        ' menu.
                        lin.Delete()
                    Else
                        Articulos_Lleidos.Add(CabeceraMEnu_linea.CampoCodigo(2, 0))
                    End If
                Else
                    WriteLog("Articulo " & CabeceraMEnu_linea.CampoCodigo(2, 0) & " inexistente, no se importará", 1)
                    lin.Delete()
                End If
            End If
        Next

        ' ContadorPlato is not reset per menu, so dish codes keep rising across all menus and
        ' never repeat.
        ContadorPlato = 0
        For Each RowMEc In MEc.Select
            CabeceraMEnu.Enlazar(RowMEc)

            Contador += 1

            If Not _progressCallback Is Nothing Then _progressCallback("Importando Menus " & Contador & "...")

            'Añadimos platos necesarios a la definición de Platos de Menú
            For Elemento = 4 To 9
                ' Header fields 4–9 and 11–13 each hold a dish-group name. Every non-empty one
                ' becomes a new dish record, so a menu can produce at most nine groups.
                If CabeceraMEnu.CampoString(Elemento, 0) <> "" Then
                    ContadorPlato += 1
                    Platos.Nuevo(ContadorPlato)
                    Platos.Plato.Descripcion = CabeceraMEnu.CampoString(Elemento, 0)
                    ' DividirTexto's first three results become the dish's three display lines.
                    Nodos = DividirTexto(CabeceraMEnu.CampoString(Elemento, 0), 3, 7)
                    Platos.Plato.TextoLinea1 = Nodos(0)
                    Platos.Plato.TextoLinea2 = Nodos(1)
                    Platos.Plato.TextoLinea3 = Nodos(2)
                    Platos.Plato.DescripAbreviada = CabeceraMEnu.CampoString(Elemento, 10)
                    Platos.Plato.ColorFondo = 16777215
                    Platos.Plato.ColorLetra = 0
                    Platos.Plato.Grafico = ""
                    ' A failed dish save returns the exception text at once. This abandons the
                    ' current menu and all later ones, while menus saved earlier stay in place.
                    If Not Platos.Grabar(False, True, True, True) Then
                        Return Platos.CadenaExcepcion
                    Else
                        ' Grupos holds this menu's dish codes in the order their fields were read,
                        ' and it fixes which slot each dish fills below.
                        Grupos.Add(ContadorPlato)
                    End If
                End If
            Next
            For Elemento = 11 To 13
                If CabeceraMEnu.CampoString(Elemento, 0) <> "" Then
                    ContadorPlato += 1
                    Platos.Nuevo(ContadorPlato)
                    Platos.Plato.Descripcion = CabeceraMEnu.CampoString(Elemento, 0)
                    Nodos = DividirTexto(CabeceraMEnu.CampoString(Elemento, 0), 3, 7)
                    Platos.Plato.TextoLinea1 = Nodos(0)
                    Platos.Plato.TextoLinea2 = Nodos(1)
                    Platos.Plato.TextoLinea3 = Nodos(2)
                    Platos.Plato.DescripAbreviada = CabeceraMEnu.CampoString(Elemento, 10)
                    Platos.Plato.ColorFondo = 16777215
                    Platos.Plato.ColorLetra = 0
                    Platos.Plato.Grafico = ""
                    If Not Platos.Grabar(False, True, True, True) Then
                        Return Platos.CadenaExcepcion
                    Else
                        Grupos.Add(ContadorPlato)
                    End If
                End If
            Next

            Menu.Nuevo(Contador)
            Menu.GroupSettings.Descripcion = CabeceraMEnu.CampoString(2, 0)
            Menu.GroupSettings.MenuDegustacion = CabeceraMEnu.CampoLogico(14)

            'AÑADIMOS NODOS A TABLA PADRE 
            Menu.GroupSettings.MaxPlatosPorPax = CabeceraMEnu.CampoDecimal(3, 0)
            ' Slot n takes Grupos(n-1) when it exists and Platos.Leer can reload it, which is
            ' where its description comes from. Otherwise the slot gets code 0 and an empty
            ' description, and NivelPlato is always n. For example, with dish codes 5 and 6, slots
            ' 1–2 get 5 and 6 and slots 3–9 get 0.
            If Grupos.Count > 0 AndAlso Platos.Leer(Grupos.Item(0)) Then
                Menu.GroupSettings.CodGrupo1 = Grupos.Item(0)
                Menu.GroupSettings.NivelPlato1 = 1
                Menu.GroupSettings.Descripcion1 = Platos.Plato.Descripcion
            Else
                Menu.GroupSettings.CodGrupo1 = 0
                Menu.GroupSettings.NivelPlato1 = 1
                Menu.GroupSettings.Descripcion1 = ""
            End If
            If Grupos.Count > 1 AndAlso Platos.Leer(Grupos.Item(1)) Then
                Menu.GroupSettings.CodGrupo2 = Grupos.Item(1)
                Menu.GroupSettings.NivelPlato2 = 2
                Menu.GroupSettings.Descripcion2 = Platos.Plato.Descripcion
            Else
                Menu.GroupSettings.CodGrupo2 = 0
                Menu.GroupSettings.NivelPlato2 = 2
                Menu.GroupSettings.Descripcion2 = ""
            End If
            If Grupos.Count > 2 AndAlso Platos.Leer(Grupos.Item(2)) Then
                Menu.GroupSettings.CodGrupo3 = Grupos.Item(2)
                Menu.GroupSettings.NivelPlato3 = 3
                Menu.GroupSettings.Descripcion3 = Platos.Plato.Descripcion
            Else
                Menu.GroupSettings.CodGrupo3 = 0
                Menu.GroupSettings.NivelPlato3 = 3
                Menu.GroupSettings.Descripcion3 = ""
            End If
            If Grupos.Count > 3 AndAlso Platos.Leer(Grupos.Item(3)) Then
                Menu.GroupSettings.CodGrupo4 = Grupos.Item(3)
                Menu.GroupSettings.NivelPlato4 = 4
                Menu.GroupSettings.Descripcion4 = Platos.Plato.Descripcion
            Else
                Menu.GroupSettings.CodGrupo4 = 0
                Menu.GroupSettings.NivelPlato4 = 4
                Menu.GroupSettings.Descripcion4 = ""
            End If
            If Grupos.Count > 4 AndAlso Platos.Leer(Grupos.Item(4)) Then
                Menu.GroupSettings.CodGrupo5 = Grupos.Item(4)
                Menu.GroupSettings.NivelPlato5 = 5
                Menu.GroupSettings.Descripcion5 = Platos.Plato.Descripcion
            Else
                Menu.GroupSettings.CodGrupo5 = 0
                Menu.GroupSettings.NivelPlato5 = 5
                Menu.GroupSettings.Descripcion5 = ""
            End If
            If Grupos.Count > 5 AndAlso Platos.Leer(Grupos.Item(5)) Then
                Menu.GroupSettings.CodGrupo6 = Grupos.Item(5)
                Menu.GroupSettings.NivelPlato6 = 6
                Menu.GroupSettings.Descripcion6 = Platos.Plato.Descripcion
            Else
                Menu.GroupSettings.CodGrupo6 = 0
                Menu.GroupSettings.NivelPlato6 = 6
                Menu.GroupSettings.Descripcion6 = ""
            End If
            If Grupos.Count > 6 AndAlso Platos.Leer(Grupos.Item(6)) Then
                Menu.GroupSettings.CodGrupo7 = Grupos.Item(6)
                Menu.GroupSettings.NivelPlato7 = 7
                Menu.GroupSettings.Descripcion7 = Platos.Plato.Descripcion
            Else
                Menu.GroupSettings.CodGrupo7 = 0
                Menu.GroupSettings.NivelPlato7 = 7
                Menu.GroupSettings.Descripcion7 = ""
            End If
            If Grupos.Count > 7 AndAlso Platos.Leer(Grupos.Item(7)) Then
                Menu.GroupSettings.CodGrupo8 = Grupos.Item(7)
                Menu.GroupSettings.NivelPlato8 = 8
                Menu.GroupSettings.Descripcion8 = Platos.Plato.Descripcion
            Else
                Menu.GroupSettings.CodGrupo8 = 0
                Menu.GroupSettings.NivelPlato8 = 8
                Menu.GroupSettings.Descripcion8 = ""
            End If
            If Grupos.Count > 8 AndAlso Platos.Leer(Grupos.Item(8)) Then
                Menu.GroupSettings.CodGrupo9 = Grupos.Item(8)
                Menu.GroupSettings.NivelPlato9 = 9
                Menu.GroupSettings.Descripcion9 = Platos.Plato.Descripcion
            Else
                Menu.GroupSettings.CodGrupo9 = 0
                Menu.GroupSettings.NivelPlato9 = 9
                Menu.GroupSettings.Descripcion9 = ""
            End If

            ' Cleared so the next menu starts its slots from its own dishes only.
            Grupos.Clear()

            Menu.GroupSettings.ModoEnvioCocina = 1

            ' Selects this menu's surviving lines by their Codigo key. CabeceraMEnu is not rebound
            ' inside this loop, so it still describes the header afterwards.
            For Each lin In MEl.Select("Codigo='" & CabeceraMEnu.CampoString(1, 0) & "'")
                CabeceraMEnu_linea.Enlazar(lin)

                ContadorLin += 1
                Linea = Menu.Lin(1).NewRow
                Linea.Codigo = Contador
                Linea.Linea = ContadorLin
                ' The group index is the single character at position 13 of the raw field 1. A
                ' field shorter than 14 characters makes Substring throw.
                Linea.IndexGrupo = CabeceraMEnu_linea.CampoString(1, 0).Substring(13, 1)
                Linea.CodPLU = CabeceraMEnu_linea.CampoCodigo(2, 0)
                Linea.Descripcion = CabeceraMEnu_linea.CampoString(3, 0)
                Linea.Suplemento1 = 0
                Linea.Suplemento2 = 0
                Linea.Suplemento3 = 0
                Linea.Suplemento4 = 0
                Linea.Suplemento5 = 0
                If Not Linea.HasErrors Then
                    Menu.Lin(1).Rows.Add(Linea)
                Else
                    WriteLog("Error al insertar artículo " & CabeceraMEnu_linea.CampoCodigo(2, 0) & " de menú", 1)
                End If
            Next

            ' A failed menu save is logged and the import continues with the next header.
            If Not Menu.Grabar(False, True, True, True) Then
                WriteLog("Menú " & CabeceraMEnu.CampoCodigo(1, 0) & " no generado." & Menu.CadenaExcepcion, 2)
            End If

            ' Resets the line counter so each menu numbers its lines from 1.
            ContadorLin = 0

            ' Stores the menu code on the header's article when that article exists. The article
            ' is read by the header code.
            If Articulos.Leer(CabeceraMEnu.CampoCodigo(1, 0)) Then
                Articulos.Article.CodigoAsocMenu = Contador
                If Not Articulos.Grabar(False, True, True, True) Then
                    WriteLog("Artículo Menu " & CabeceraMEnu.CampoCodigo(1, 0) & " no generado." & Articulos.CadenaExcepcion, 2)
                End If
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Builds one pack definition per header row. The header supplies the description, price value,
    ''' price type and element counts for six groups. Lines are matched to the header by a
    ''' 13-character key and assigned to groups by the character at index 13. Each pack code is then
    ''' stored on the header's article.
    ''' </summary>
    Public Function ImportPacks() As String
        Dim PCc As New DataTable
        Dim RowPCc As DataRow
        Dim CabeceraPIp As New DatarowFATS
        Dim CabeceraPIp_linea As New DatarowFATS
        Dim lin As DataRow
        Dim Pack As New BreakdownRules(True)

        Dim linea As CapaDatos.DsDefinicionPacks.DefinicionPacks_LineasRow
        Dim Articulos As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        Dim Contador, ContadorLin As Integer
        Dim Nodos As New List(Of String)
        Dim Articulos_Lleidos As New List(Of Long)
        Dim Grupos As New List(Of Integer)

        Dim PCl As New DataTable

        If Not _progressCallback Is Nothing Then _progressCallback("Importando Packs...")

        PCc = LoadFatsTable(FATSFicheros.PackCabecera, 1, 10)
        PCl = LoadFatsTable(FATSFicheros.PackLineas, 1, 8)

        If PCc Is Nothing Then
            Return "Error cargando información FATS de Packs cabecera"
        End If

        If PCl Is Nothing Then
            Return "Error cargando información FATS de Packs lineas"
        End If

        ' Adds a Codigo key column, as in ImportMenus. Unlike menus, pack lines are not checked
        ' against existing articles before use.
        PCl.Columns.Add("Codigo")

        WriteLog("--- PACKS ---", 1)

        For Each lin In PCl.Select
            CabeceraPIp_linea.Enlazar(lin)
            lin.Item("Codigo") = CabeceraPIp_linea.CampoString(1, 13)
        Next

        For Each RowPCc In PCc.Select
            CabeceraPIp.Enlazar(RowPCc)

            Contador += 1

            If Not _progressCallback Is Nothing Then _progressCallback("Importando Pack " & Contador & "...")

            Pack.Nuevo(Contador)
            Pack.Cabecera.Descripcion = CabeceraPIp.CampoString(2, 0)
            Pack.Cabecera.PrecioFijo_SumasPrecio = CabeceraPIp.CampoDecimal(3, 0)
            Pack.Cabecera.Tipo_Precio = CabeceraPIp.CampoDecimal(4, 0)

            ' A price type outside 1–5, including a 0 from an empty field, falls back to 1.
            If Pack.Cabecera.Tipo_Precio < 1 OrElse Pack.Cabecera.Tipo_Precio > 5 Then
                Pack.Cabecera.Tipo_Precio = 1
            End If

            Pack.Cabecera.Elementos_Grupo1 = CabeceraPIp.CampoDecimal(5, 0)
            Pack.Cabecera.Elementos_Grupo2 = CabeceraPIp.CampoDecimal(6, 0)
            Pack.Cabecera.Elementos_Grupo3 = CabeceraPIp.CampoDecimal(7, 0)
            Pack.Cabecera.Elementos_Grupo4 = CabeceraPIp.CampoDecimal(8, 0)
            Pack.Cabecera.Elementos_Grupo5 = CabeceraPIp.CampoDecimal(9, 0)
            Pack.Cabecera.Elementos_Grupo6 = CabeceraPIp.CampoDecimal(10, 0)

            ' A group gets a name only when it has at least one element. For example, counts 2, 0,
            ' 1 give "Grupo 1", "", "Grupo 3".
            If Pack.Cabecera.Elementos_Grupo1 > 0 Then Pack.Cabecera.Nombre_Grupo1 = "Grupo 1" Else Pack.Cabecera.Nombre_Grupo1 = ""
            If Pack.Cabecera.Elementos_Grupo2 > 0 Then Pack.Cabecera.Nombre_Grupo2 = "Grupo 2" Else Pack.Cabecera.Nombre_Grupo2 = ""
            If Pack.Cabecera.Elementos_Grupo3 > 0 Then Pack.Cabecera.Nombre_Grupo3 = "Grupo 3" Else Pack.Cabecera.Nombre_Grupo3 = ""
            If Pack.Cabecera.Elementos_Grupo4 > 0 Then Pack.Cabecera.Nombre_Grupo4 = "Grupo 4" Else Pack.Cabecera.Nombre_Grupo4 = ""
            If Pack.Cabecera.Elementos_Grupo5 > 0 Then Pack.Cabecera.Nombre_Grupo5 = "Grupo 5" Else Pack.Cabecera.Nombre_Grupo5 = ""
            If Pack.Cabecera.Elementos_Grupo6 > 0 Then Pack.Cabecera.Nombre_Grupo6 = "Grupo 6" Else Pack.Cabecera.Nombre_Grupo6 = ""

            'Los Campos Nº Elementos Mínimo/Máximo para POS caja sin Packs
            Pack.Cabecera.ObligatoriedadUnElem_Grupo1 = False
            Pack.Cabecera.ObligatoriedadUnElem_Grupo2 = False
            Pack.Cabecera.ObligatoriedadUnElem_Grupo3 = False
            Pack.Cabecera.ObligatoriedadUnElem_Grupo4 = False
            Pack.Cabecera.ObligatoriedadUnElem_Grupo5 = False
            Pack.Cabecera.ObligatoriedadUnElem_Grupo6 = False
            ' These flags are always written as False and are not read from the FATS data.
            Pack.Cabecera.Aplicar_MinMax_PLU_EnVending = False

            For Each lin In PCl.Select("Codigo='" & CabeceraPIp.CampoString(1, 0) & "'")
                CabeceraPIp_linea.Enlazar(lin)

                ContadorLin += 1
                linea = Pack.Lin(1).NewRow
                linea.Codigo = Contador
                linea.Linea = ContadorLin
                ' The group index comes from the character at position 13 of the raw field 1, so
                ' field 1 must be at least 14 characters long.
                linea.Indice_Grupo = CabeceraPIp_linea.CampoString(1, 0).Substring(13, 1)
                ' Department and article come from fields 2 and 3. Field 4 is not read, and the
                ' line description comes from field 5.
                linea.Codigo_Departamento = CabeceraPIp_linea.CampoDecimal(2, 0)
                linea.Codigo_Articulo = CabeceraPIp_linea.CampoDecimal(3, 0)
                linea.Descripcion = CabeceraPIp_linea.CampoString(5, 0)
                linea.Elementos_Minimos = CabeceraPIp_linea.CampoDecimal(6, 0)
                linea.Elementos_Maximos = CabeceraPIp_linea.CampoDecimal(7, 0)
                linea.Aplicar_Precio = CabeceraPIp_linea.CampoLogico(8)
                ' A line with errors is logged and skipped, and the pack is still saved without
                ' it.
                If Not linea.HasErrors Then
                    Pack.Lin(1).Rows.Add(linea)
                Else
                    WriteLog("Error al insertar artículo " & CabeceraPIp_linea.CampoCodigo(2, 0) & " de packs", 1)
                End If
            Next

            ' A failed pack save is logged and the loop goes on. The article link below is still
            ' attempted.
            If Not Pack.Grabar(False, True, True, True) Then
                WriteLog("Pack " & CabeceraPIp.CampoCodigo(1, 0) & " no generado." & Pack.CadenaExcepcion, 2)
            End If

            ' Resets the line counter so the next pack numbers its lines from 1.
            ContadorLin = 0

            ' If the header code matches an article, that article's pack association is set to
            ' this pack's sequential code and the article is saved again.
            If Articulos.Leer(CabeceraPIp.CampoCodigo(1, 0)) Then
                Articulos.Article.CodigoAsocPack = Contador
                If Not Articulos.Grabar(False, True, True, True) Then
                    WriteLog("Artículo Pack " & CabeceraPIp.CampoCodigo(1, 0) & " no generado." & Articulos.CadenaExcepcion, 2)
                End If
            End If
        Next

        Return ""
    End Function


#End Region

End Class
