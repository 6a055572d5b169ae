' Imports articles from the FATS source tables into the article maintenance object in two passes:
' first the rows whose C8 column is not 'S', then the rows where it is 'S', which are the only
' ones that get escandallo component lines. It loads five source tables, stamps the three line
' tables with a numeric Codigo so their lines can be selected per article, and in gestión mode
' creates a generic brand and article type that every article then references. For each article it
' binds the source row, fills the header of Art.Article field by field, adds agreed-price,
' alternative-code, billing-tarifa and talla/color rows to the Art.Lin tables, and saves with
' Art.Grabar, retrying after replacing known invalid codes with defaults. Art, the generic brand
' and type codes, and the CodGrafTyC counter are shared across all articles of both passes. The
' result is an empty string on success, a load error message, or Art.CadenaExcepcion when a save
' fails without column errors.
Imports CapaDatos.DsArticulos
Imports CapaUtil

Partial Public Class ArticleImporter

    'Importación de Tablas FATS a VellaLio
    Public Function ImportArticles(ByVal Opcion_Reservada As Boolean, ByVal Es_Tarifa_1_Con_Iva As Boolean, ByVal Es_Tarifa_2_Con_Iva As Boolean, ByVal Es_Tarifa_3_Con_Iva As Boolean, ByVal Es_Tarifa_4_Con_Iva As Boolean, ByVal Es_Tarifa_5_Con_Iva As Boolean, ByVal Es_Tarifa_1_Activa As Boolean, ByVal Es_Tarifa_2_Activa As Boolean, ByVal Es_Tarifa_3_Activa As Boolean, ByVal Es_Tarifa_4_Activa As Boolean, ByVal Es_Tarifa_5_Activa As Boolean, ByVal Añadir_Talla_Material As Boolean) As String
        ' Code of the generic brand created below in gestión mode: 1 when its Grabar succeeds,
        ' otherwise 0, and outside gestión mode it stays 0. Every article in both passes copies it
        ' into Codigo_Marca, so the brand is created once before the article loops and never per
        ' article.
        Dim CodMarcaGral As Decimal = 0
        ' Same rule for the generic article type: 1 only when its record is saved in gestión mode,
        ' else 0, and copied into Codigo_TipoArticulo of every imported article.
        Dim CodTipoGral As Decimal = 0
        ' Number of escandallo lines kept for the current composite article. It lives at function
        ' level because the second pass's save-retry loop reads it in the Es_Escandallado case to
        ' decide whether the article really has components.
        Dim FilasEsc As Integer = 0

        ' These empty tables are placeholders; each is replaced by the result of LoadFatsTable
        ' below, and a Nothing result from any load ends the import before anything is written.
        Dim TArticulos_FATS = New DataTable
        Dim TArticulosEscandallos_FATS = New DataTable
        Dim TArticulosPrecios_FATS = New DataTable
        Dim TArticulosRefProveedor_FATS = New DataTable
        Dim TartiuclosTyc_FATS = New DataTable

        Dim DrGral As DataRow
        Dim DrGralLinEsc As DataRow
        Dim DrGralLinPre As DataRow
        Dim DrGralLinRef As DataRow
        Dim DrGralLinTyc As DataRow

        Dim drEsc As Articulos_EscandallosRow
        Dim drPreP As Articulos_PreciosPactadosRow
        Dim drTarifa As Articulos_TarifasFacturRow
        Dim drRef As Articulos_AlternativosRow
        Dim DrTyc As Articulos_TyCRow
        Dim DrTycDef As Articulos_TyC_DefinicionRow

        ' Field readers over raw source rows: each is rebound with Enlazar to the row in hand
        ' before its Campo methods are called, and one instance per table is reused across all
        ' iterations, so a read always reflects the most recently bound row. DrFats must stay
        ' bound to the article row while the line loops bind the other readers.
        Dim DrFats As New DatarowFATS
        Dim DrFatsLinEsc As New DatarowFATS
        Dim DrFatsLinPre As New DatarowFATS
        Dim DrFatsLinRef As New DatarowFATS
        Dim DrFatsLinTyc As New DatarowFATS
        Dim DrFatsLinDefTyc As New DatarowFATS
        Dim DrFatsLinDefTycNum2 As New DatarowFATS
        Dim DrFatsLinDefTycLineas As New DatarowFATS

        ' One maintenance object serves every article of both passes: each article starts with
        ' Art.Nuevo, its header is filled through Art.Article, its detail rows go into the Art.Lin
        ' tables, and Art.Grabar stores the lot. The typed rows below show what each Lin index
        ' holds: 1 escandallos, 4 agreed prices, 5 alternative codes, 6 billing tarifas, 7
        ' talla/color definitions and 8 talla/color combinations.
        Dim Art As New ArticuloMantenimiento(True, True, True, True, True, AppConfiguration.EsGestion(), True, True, True, False, False)
        Dim Stock As New CapaDatos_Stocks.DsStock.DTStockDataTable
        Dim NombreArchivo As String
        Dim Ruta As String
        ' Running counter for CodigoAlternativoBDP of talla/color combination rows. It is set to 0
        ' once and never reset, so numbering continues across articles and across both passes,
        ' giving each combination row a distinct number; a row rejected for errors still consumes
        ' its number.
        Dim CodGrafTyC As Integer
        ' Shared line counter: reset to 0 before agreed prices, alternative codes, tarifas and
        ' second-dimension talla/color entries, so each section numbers its own lines from 1.
        Dim Filas As Integer

        ' The null-conditional call makes progress reporting optional; with no handler set the
        ' import runs without progress messages.
        _progressHandler?.Invoke("Importando Tablas de Articulos...")

        'El 13 es la tabla de Artículos
        TArticulos_FATS = LoadFatsTable(13, 1, 134)
        ' All five source tables are loaded before any is checked, so a failed load is reported
        ' only after every load has been attempted.
        TArticulosEscandallos_FATS = LoadFatsTable(17, 1, 8)
        TArticulosPrecios_FATS = LoadFatsTable(15, 1, 9)
        TArticulosRefProveedor_FATS = LoadFatsTable(35, 1, 7)
        TartiuclosTyc_FATS = LoadFatsTable(110, 1, 71)

        ' Each failed load returns its own message through the function name and Exit Function; no
        ' Grabar has been called yet at this point, so no brand, type or article has been written.
        If TArticulos_FATS Is Nothing Then
            ImportArticles = "Error cargando información FATS de Artículos"
            Exit Function
        End If
        If TArticulosEscandallos_FATS Is Nothing Then
            ImportArticles = "Error cargando información FATS de Escandallos"
            Exit Function
        End If
        If TArticulosPrecios_FATS Is Nothing Then
            ImportArticles = "Error cargando información FATS de Precios Pactados"
            Exit Function
        End If
        If TArticulosRefProveedor_FATS Is Nothing Then
            ImportArticles = "Error cargando información FATS de Códigos Alternativos"
            Exit Function
        End If
        If TartiuclosTyc_FATS Is Nothing Then
            ImportArticles = "Error cargando FATS de Tyc"
            Exit Function
        End If

        'Primero debemos añadir el campo Código a todas las tablas de líneas
        TArticulosEscandallos_FATS.Columns.Add("Codigo", GetType(Int64))
        ' The three line tables get an Int64 Codigo column, filled below from each row's field 1,
        ' so each can be filtered per article with a numeric Select such as "Codigo=4567". The
        ' talla/color table is not given this column and is matched on its raw C1 text instead.
        TArticulosPrecios_FATS.Columns.Add("Codigo", GetType(Int64))
        TArticulosRefProveedor_FATS.Columns.Add("Codigo", GetType(Int64))

        ' Assigning the string from CampoString(1, 13) to the Int64 column makes the DataRow
        ' convert it, so a line whose field 1 text is "4567" gets Codigo 4567 and matches the
        ' article with code 4567; text that cannot be converted makes the assignment throw, which
        ' leaves the function with an exception.
        For Each DrGralLinEsc In TArticulosEscandallos_FATS.Select
            DrFatsLinEsc.Enlazar(DrGralLinEsc)
            DrGralLinEsc("Codigo") = DrFatsLinEsc.CampoString(1, 13)
        Next

        ' Agreed-price lines get the same numeric key from their own field 1.
        For Each DrGralLinPre In TArticulosPrecios_FATS.Select
            DrFatsLinPre.Enlazar(DrGralLinPre)
            DrGralLinPre("Codigo") = DrFatsLinPre.CampoString(1, 13)
        Next

        For Each DrGralLinRef In TArticulosRefProveedor_FATS.Select
            DrFatsLinRef.Enlazar(DrGralLinRef)
            DrGralLinRef("Codigo") = DrFatsLinRef.CampoString(1, 13)
        Next

        ' Prefix for image paths: only the file name of the source path is kept and appended here,
        ' so a source value of C:\img\pan.bmp becomes @\Plus\pan.bmp.
        Ruta = "@\Plus" & "\"

        ' Starts at 0 so the first combination row of the whole import gets CodigoAlternativoBDP
        ' 1.
        CodGrafTyC = 0

        ' The generic brand and article type are created only in gestión mode, once, before any
        ' article, since every article then references their codes.
        If AppConfiguration.EsGestion() Then
            'Creamos Marca Genérica
            Dim Marca As New BrandNameLookup
            Dim TipoArticulo As New ArticleTypeLookup
            Marca.Nuevo(1)
            Marca.Marca.Descripcion = "Genérica"
            ' The brand is created with code 1; if its save fails the articles fall back to code 0
            ' and the import goes on.
            If Not Marca.Grabar(False, True, True, True) Then
                CodMarcaGral = 0
            Else
                CodMarcaGral = 1
            End If

            ' The article type record is created the same way, also with code 1, and its outcome
            ' does not depend on the brand's.
            TipoArticulo.Nuevo(1)
            TipoArticulo.TipoArticulo.Descripcion = "Genérico"
            If Not TipoArticulo.Grabar(False, True, True, True) Then
                CodTipoGral = 0
            Else
                CodTipoGral = 1
            End If
        End If

        'Importamos Articulos sin escandallos
        WriteLog("--- ARTÍCULOS ---", 1)
        ' First pass: source rows whose C8 column is not 'S'. Rows with 'S' are handled in the
        ' second pass, so the articles imported here already exist when composite articles are
        ' saved.
        For Each DrGral In TArticulos_FATS.Select("C8<>'S'")

            ' Binding DrFats here is what every CampoX call for this article reads, including the
            ' ones inside the line loops, so it must come before anything else in the iteration.
            DrFats.Enlazar(DrGral)
            _progressHandler?.Invoke("Importando Articulo " & DrFats.CampoCodigo(1) & " ...")

            ' Art.Nuevo is called with the article code from field 1, and the same code keys every
            ' line row created for this article.
            Art.Nuevo(DrFats.CampoCodigo(1))

            Art.Article.Descripcion = DrFats.CampoString(2)

            'Esto corrige el codigo de familia y subfamilia creados en el paso de datos. Pasaba a veces
            'Que el articulo tenia un codigo 0 (antes null) que impedia el funcionamiento. Corregirlo en origen
            'Para dejarlo en 99
            If Art.Article.Descripcion = "" Then Art.Article.Descripcion = "Descripción Genérica"

            ' Family and subfamily are copied as they come; if Grabar rejects either column, the
            ' retry loop below replaces it with 99 and logs the source code.
            Art.Article.CodFamilia = DrFats.CampoCodigo(3)

            Art.Article.CodSubfamilia = DrFats.CampoCodigo(4)

            Art.Article.Es_Inventariable = DrFats.CampoLogico(24)

            ' Purchase and sales VAT codes (this one and Codigo_IVA_Venta) follow the same rule:
            ' an invalid code is replaced with 99 by the retry loop.
            Art.Article.Cod_IVA_Compra = DrFats.CampoCodigo(19)

            ' Stock quantities, amounts and costs start at zero for every imported article; none
            ' of these figures is read from the source row.
            Art.Article.Uds_Iniciales = 0

            Art.Article.Importe_Inicial = 0

            Art.Article.Uds_Compra = 0

            Art.Article.Importe_Compra = 0

            Art.Article.PMC = 0

            Art.Article.UPC = 0

            ' Set to 0 here, so the Proveedor_Por_Defecto case of the retry loop can only reset it
            ' to the same value.
            Art.Article.Proveedor_Por_Defecto = 0

            Art.Article.Tipo_Envase_Unidad = ""

            ' Units per box come from field 35; the box price is not imported and stays 0.
            Art.Article.Uds_Por_Caja = DrFats.CampoDecimal(35)

            Art.Article.Precio_Por_Caja = 0

            Art.Article.Emitir_Etiqueta = DrFats.CampoLogico(37)
            ' Label printing flag from field 37 and first label text from field 123; label texts 2
            ' and 3 are cleared further down.
            Art.Article.Descrip_Etiqueta_1 = DrFats.CampoString(123)

            Art.Article.Proporcion_Ud_Superior = 1

            Art.Article.Precio_Venta_Ud_Superior = 0

            ' Es_Escandallado is taken from field 8 even in this pass; no escandallo lines are
            ' built here, so the article is saved with whatever flag and totals the source gives.
            Art.Article.Es_Escandallado = DrFats.CampoLogico(8)

            ' Tipo_Escandallo is fixed at 1 here; only the second pass chooses between 2 and 3
            ' from the component lines.
            Art.Article.Tipo_Escandallo = 1

            'No dar valor a unidades escandalladas, se pierden, debemos hacer grabar 1 por cada linea de escandallo, para saber que esta escandallado
            'y luego sobreescribrir los valores. Comprobar que los valores no se corrompan respecto al campo tipo de código, escandallable o propio
            Art.Article.Uds_Escandalladas = DrFats.CampoDecimal(9)
            ' Escandallo totals are copied from fields 10 and 11 without being recalculated from
            ' any lines.
            Art.Article.Total_Escandallo_A_PMC = DrFats.CampoDecimal(10)
            Art.Article.Total_Escandallo_A_UPC = DrFats.CampoDecimal(11)

            Art.Article.Cambiar_PVP_Entrar_AlbaC = False

            Art.Article.Por_Increm_Precio_1 = 0

            Art.Article.Por_Increm_Precio_2 = 0

            Art.Article.Por_Increm_Precio_3 = 0

            Art.Article.Por_Increm_Precio_4 = 0

            Art.Article.Por_Increm_Precio_5 = 0

            ' Rounding is fixed at type 1 with multiple 0 for every article, and the purchase-cost
            ' options around it are all off.
            Art.Article.Tipo_Redondeo = 1

            Art.Article.Multiplo_Redondeo = 0

            Art.Article.No_Dto_Compra_Calculo_Coste = False

            Art.Article.Cambiar_Precio_Si_Result_Mayor_Actual = False

            Art.Article.Es_Coeficientes = False

            ' Sales department from field 40; an invalid code becomes 99 in the retry loop, and
            ' the value read here also decides Producto_Servicio further down.
            Art.Article.Cod_Depto_Venta = DrFats.CampoCodigo(40)

            Try
                ' GetName keeps only the last path segment of the source image path; an empty
                ' result stays empty, and any exception from a malformed path leaves the image
                ' blank instead of stopping the import.
                NombreArchivo = My.Computer.FileSystem.GetName(DrFats.CampoString(41))
                If NombreArchivo <> "" Then
                    NombreArchivo = Ruta & NombreArchivo
                End If
            Catch ex As Exception
                NombreArchivo = ""
            End Try
            Art.Article.Ruta_Grafico = NombreArchivo

            ' Short, ticket, display and two graphic-line descriptions come from fields 42 to 46;
            ' field 42 is read again later for Descripcion_Combinado.
            Art.Article.Descripcion_Abreviada = DrFats.CampoString(42)

            Art.Article.Descripcion_Ticket = DrFats.CampoString(43)

            Art.Article.Descripcion_Display = DrFats.CampoString(44)

            Art.Article.Descripcion_Graf_Lin_1 = DrFats.CampoString(45)

            Art.Article.Descripcion_Graf_Lin_2 = DrFats.CampoString(46)

            ' Button colours are fixed for every imported article in both passes: RGB(0, 170, 0)
            ' background and white text.
            Art.Article.Color_Fondo = RGB(0, 170, 0)

            Art.Article.Color_Letra = RGB(255, 255, 255)

            Art.Article.Codigo_IVA_Venta = DrFats.CampoCodigo(67)

            ' The auxiliary printer value is stored as the default string form of the decimal read
            ' from field 130.
            Art.Article.Impresora_Aux = DrFats.CampoDecimal(130).ToString

            ' Sellable, free-description, weight, commissionable and two-for-one flags come from
            ' fields 70, 131, 69, 71 and 80; the price-confirmation and warning flags between them
            ' are fixed to False.
            Art.Article.Es_Vendible = DrFats.CampoLogico(70)

            Art.Article.Es_Descripcion_Libre = DrFats.CampoLogico(131)

            Art.Article.Es_Confirmacion_Precio = False

            Art.Article.Es_Peso = DrFats.CampoLogico(69)

            Art.Article.Es_Comisionable = DrFats.CampoLogico(71)

            Art.Article.Es_Articulo_Dos_Por_Uno = DrFats.CampoLogico(80)

            Art.Article.Es_No_Imprimir_Ticket_Si_Cero = False

            Art.Article.Es_No_Avisar_Si_Precio_O_Uds_Cero = False

            Art.Article.Es_Avisar_Modific_Precio_Peso = False

            ' Articulo_TyC, from field 38, drives three things below: the default season, the
            ' Aplicar_Precio_PorTyc flag and the Talla/Color dimension names.
            Art.Article.Articulo_TyC = DrFats.CampoLogico(38)

            ' Season text comes from CampoString(39, 4); the single value "1" is prefixed, so "1"
            ' becomes "BDP1", and any other value, including empty, is kept unchanged.
            If DrFats.CampoString(39, 4) = "1" Then
                Art.Article.Temporada = "BDP" & DrFats.CampoString(39, 4)
            Else
                Art.Article.Temporada = DrFats.CampoString(39, 4)
            End If

            ' An empty season on a talla/color article is replaced by "99". Articulo_TyC also
            ' gates Aplicar_Precio_PorTyc in this pass: it is True only when the article is TyC
            ' and field 119 is False, so TyC with field 119 True gives False and a non-TyC article
            ' always gives False.
            If Art.Article.Articulo_TyC AndAlso Art.Article.Temporada = "" Then
                Art.Article.Temporada = "99"
            End If

            'Decíamos y hemos establecido que si al artículo se le añade una T en la definicion de temporada
            'esto significaba que no queria que se aplicara el precio de los artículos TYC.
            'Se establece un check en artículos para ser compatibles con esto
            Art.Article.Aplicar_Precio_PorTyc = Not DrFats.CampoLogico(119) And Art.Article.Articulo_TyC

            ' Sale prices, the final add/subtract amount and the model are reset for every
            ' article; none of them is read from the source.
            Art.Article.Precio_Rebajas_1 = 0

            Art.Article.Precio_Rebajas_2 = 0

            Art.Article.Precio_Rebajas_3 = 0

            Art.Article.Sumar_Restar_AlFinal = 0

            Art.Article.Modelo = ""

            ' The five PVP values from fields 47 to 51 are read back later when building the
            ' billing tarifa lines, so they must be set before that section.
            Art.Article.PVP1 = DrFats.CampoDecimal(47)

            Art.Article.PVP2 = DrFats.CampoDecimal(48)

            Art.Article.PVP3 = DrFats.CampoDecimal(49)

            Art.Article.PVP4 = DrFats.CampoDecimal(50)

            Art.Article.PVP5 = DrFats.CampoDecimal(51)

            ' Discounts 1 to 5 come from fields 52 to 56; the tarifa lines read the same fields
            ' again directly instead of using these properties.
            Art.Article.Dto1 = DrFats.CampoDecimal(52)

            Art.Article.Dto2 = DrFats.CampoDecimal(53)

            Art.Article.Dto3 = DrFats.CampoDecimal(54)

            Art.Article.Dto4 = DrFats.CampoDecimal(55)

            Art.Article.Dto5 = DrFats.CampoDecimal(56)

            Art.Article.AplicarDtosDelArticuloEn_Combinados = False

            Art.Article.AplicarDtosDelArticuloEn_Proporciones = False

            Art.Article.AplicarDtosDelArticuloEn_Tyc = False

            ' Commission percentages come from fields 72 to 76; every tarifa line copies all five
            ' of them.
            Art.Article.Por_Comision1 = DrFats.CampoDecimal(72)

            Art.Article.Por_Comision2 = DrFats.CampoDecimal(73)

            Art.Article.Por_Comision3 = DrFats.CampoDecimal(74)

            Art.Article.Por_Comision4 = DrFats.CampoDecimal(75)

            Art.Article.Por_Comision5 = DrFats.CampoDecimal(76)

            Art.Article.Descripcion_Proporcion_1 = ""

            ' Only proportions 2 and 3 come from the source: proportion 2 uses fields 82 to 89 and
            ' proportion 3 fields 90 to 97, each in the order active flag, description, five
            ' prices and quantity to discount; proportions 4 to 9 are cleared.
            Art.Article.Es_Activar_Proporcion_2 = DrFats.CampoLogico(82)

            Art.Article.Es_Activar_Proporcion_3 = DrFats.CampoLogico(90)

            Art.Article.Es_Activar_Proporcion_4 = False

            Art.Article.Es_Activar_Proporcion_5 = False

            Art.Article.Es_Activar_Proporcion_6 = False

            Art.Article.Es_Activar_Proporcion_7 = False

            Art.Article.Es_Activar_Proporcion_8 = False

            Art.Article.Es_Activar_Proporcion_9 = False

            Art.Article.Cantidad_Descontar_Proporcion_2 = DrFats.CampoDecimal(89)

            Art.Article.Cantidad_Descontar_Proporcion_3 = DrFats.CampoDecimal(97)

            Art.Article.Cantidad_Descontar_Proporcion_4 = 0

            Art.Article.Cantidad_Descontar_Proporcion_5 = 0

            Art.Article.Cantidad_Descontar_Proporcion_6 = 0

            Art.Article.Cantidad_Descontar_Proporcion_7 = 0

            Art.Article.Cantidad_Descontar_Proporcion_8 = 0

            Art.Article.Cantidad_Descontar_Proporcion_9 = 0

            Art.Article.Descripcion_Proporcion_2 = DrFats.CampoString(83)

            Art.Article.Descripcion_Proporcion_3 = DrFats.CampoString(91)

            Art.Article.Descripcion_Proporcion_4 = ""

            Art.Article.Descripcion_Proporcion_5 = ""

            Art.Article.Descripcion_Proporcion_6 = ""

            Art.Article.Descripcion_Proporcion_7 = ""

            Art.Article.Descripcion_Proporcion_8 = ""

            Art.Article.Descripcion_Proporcion_9 = ""

            Art.Article.PVP1_Proporcion_2 = DrFats.CampoDecimal(84)

            Art.Article.PVP1_Proporcion_3 = DrFats.CampoDecimal(92)

            Art.Article.PVP1_Proporcion_4 = 0

            Art.Article.PVP1_Proporcion_5 = 0

            Art.Article.PVP1_Proporcion_6 = 0

            Art.Article.PVP1_Proporcion_7 = 0

            Art.Article.PVP1_Proporcion_8 = 0

            Art.Article.PVP1_Proporcion_9 = 0

            Art.Article.PVP2_Proporcion_2 = DrFats.CampoDecimal(85)

            Art.Article.PVP2_Proporcion_3 = DrFats.CampoDecimal(93)

            Art.Article.PVP2_Proporcion_4 = 0

            Art.Article.PVP2_Proporcion_5 = 0

            Art.Article.PVP2_Proporcion_6 = 0

            Art.Article.PVP2_Proporcion_7 = 0

            Art.Article.PVP2_Proporcion_8 = 0

            Art.Article.PVP2_Proporcion_9 = 0

            Art.Article.PVP3_Proporcion_2 = DrFats.CampoDecimal(86)

            Art.Article.PVP3_Proporcion_3 = DrFats.CampoDecimal(94)

            Art.Article.PVP3_Proporcion_4 = 0

            Art.Article.PVP3_Proporcion_5 = 0

            Art.Article.PVP3_Proporcion_6 = 0

            Art.Article.PVP3_Proporcion_7 = 0

            Art.Article.PVP3_Proporcion_8 = 0

            Art.Article.PVP3_Proporcion_9 = 0

            Art.Article.PVP4_Proporcion_2 = DrFats.CampoDecimal(87)

            Art.Article.PVP4_Proporcion_3 = DrFats.CampoDecimal(95)

            Art.Article.PVP4_Proporcion_4 = 0

            Art.Article.PVP4_Proporcion_5 = 0

            Art.Article.PVP4_Proporcion_6 = 0

            Art.Article.PVP4_Proporcion_7 = 0

            Art.Article.PVP4_Proporcion_8 = 0

            Art.Article.PVP4_Proporcion_9 = 0

            Art.Article.PVP5_Proporcion_2 = DrFats.CampoDecimal(88)

            Art.Article.PVP5_Proporcion_3 = DrFats.CampoDecimal(96)

            Art.Article.PVP5_Proporcion_4 = 0

            Art.Article.PVP5_Proporcion_5 = 0

            Art.Article.PVP5_Proporcion_6 = 0

            Art.Article.PVP5_Proporcion_7 = 0

            Art.Article.PVP5_Proporcion_8 = 0

            Art.Article.PVP5_Proporcion_9 = 0

            ' In this pass the comment profile follows the UsaPerfilComentarios setting: 1 when it
            ' is on, 0 when off. The second pass always sets 1.
            If AppConfiguration.UsaPerfilComentarios() Then
                Art.Article.Codigo_Perfil_Comentario = 1
            Else
                Art.Article.Codigo_Perfil_Comentario = 0
            End If

            ' Profiles and extra descriptions with no source field are set to 0 or empty.
            Art.Article.PerfilComentarios_Jalsavelnda = 0

            Art.Article.Articulo_Con_Alergias = False

            Art.Article.Descripcion_Ampliada = ""

            Art.Article.Descripcion_Adicional = ""

            Art.Article.PerfilComentarios_SyleNex = 0

            Art.Article.RutaGrafico_SyleNex = ""

            ' Combination settings: flag from field 68, base prices from fields 57 to 61 and
            ' auxiliary prices from fields 62 to 66; activation and obligation are fixed values.
            Art.Article.Es_Combinable = DrFats.CampoLogico(68)

            Art.Article.Precio_Base_Combinado_1 = DrFats.CampoDecimal(57)

            Art.Article.Precio_Base_Combinado_2 = DrFats.CampoDecimal(58)

            Art.Article.Precio_Base_Combinado_3 = DrFats.CampoDecimal(59)

            Art.Article.Precio_Base_Combinado_4 = DrFats.CampoDecimal(60)

            Art.Article.Precio_Base_Combinado_5 = DrFats.CampoDecimal(61)

            Art.Article.Precio_Aux_Combinado_1 = DrFats.CampoDecimal(62)

            Art.Article.Precio_Aux_Combinado_2 = DrFats.CampoDecimal(63)

            Art.Article.Precio_Aux_Combinado_3 = DrFats.CampoDecimal(64)

            Art.Article.Precio_Aux_Combinado_4 = DrFats.CampoDecimal(65)

            Art.Article.Precio_Aux_Combinado_5 = DrFats.CampoDecimal(66)

            Art.Article.Es_Activar_Siempre_Combinado = False

            Art.Article.Obligatoriedad_Combinado = 3

            Art.Article.Tipo_Asociacion_Combinado = DrFats.CampoDecimal(121)

            Art.Article.Codigo_Depto_Asoc_Combinado = DrFats.CampoCodigo(120)

            'Campos añadidos recientemente de puntos VellaLio
            Art.Article.Es_Articulo_Con_Puntos = DrFats.CampoLogico(124)
            ' Extra points come from field 125; the per-amount point rules have no source and stay
            ' 0.
            Art.Article.Puntos_Extra = DrFats.CampoDecimal(125)
            Art.Article.Puntos_Por_Cada_X_Importe = 0
            Art.Article.Puntos_Regalar_Y_Puntos = 0

            'Sólo FATS
            Art.Article.Es_Articulo_Regalo = DrFats.CampoLogico(126)
            ' The gift flag and the points needed for it come from fields 126 and 127.
            Art.Article.Puntos_Necesarios_Articulo_Regalo = DrFats.CampoDecimal(127)

            ' Only the general label-modified flag is read, from field 81; the per-price flags
            ' start False.
            Art.Article.Es_Modificado_Etiquetas = DrFats.CampoLogico(81)

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_1 = False

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_2 = False

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_3 = False

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_4 = False

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_5 = False

            Art.Article.ActivarComentAuto = False

            ' Precio_Modificable comes from field 134, and every imported article starts with
            ' Articulo_Inactivo False.
            Art.Article.Precio_Modificable = DrFats.CampoLogico(134)

            Art.Article.Articulo_Inactivo = False

            ' FechaUltimaModificacion takes the minimum date from zSQL rather than the time of the
            ' import.
            Art.Article.FechaUltimaModificacion = zSQL.FechaMinima()

            ' Agreed-price lines: each source line whose Codigo equals the article code becomes
            ' one row with Numero 1 and Linea 1, 2, 3 in the order Select returns them.
            Filas = 0
            'Insertamos los Precios Pactados
            For Each DrGralLinPre In TArticulosPrecios_FATS.Select("Codigo=" & DrFats.CampoCodigo(1))

                DrFatsLinPre.Enlazar(DrGralLinPre)
                Filas += 1

                ' NewRow creates a detached row with the table's schema; it joins the table only
                ' through Rows.Add below, so a row that is never added leaves nothing behind.
                drPreP = Art.Lin(4).NewRow
                drPreP.Codigo = DrFats.CampoCodigo(1)
                drPreP.Numero = 1
                drPreP.Linea = Filas
                ' Supplier from line field 2, then price, discount, free units and their interval
                ' from fields 4 to 7; field 3 of the line is not read.
                drPreP.Codigo_Proveedor = DrFatsLinPre.CampoCodigo(2)
                drPreP.Precio = DrFatsLinPre.CampoDecimal(4)
                drPreP.Dto = DrFatsLinPre.CampoDecimal(5)
                drPreP.Uds_Regaladas = DrFatsLinPre.CampoDecimal(6)
                drPreP.Intervalo_Uds_Regaladas = DrFatsLinPre.CampoDecimal(7)
                drPreP.Fecha_Inicial = DrFatsLinPre.CampoFecha(8)
                ' The end date passes zSQL.FechaMaxima to CampoFecha as a second argument, whereas
                ' the start date uses the one-argument form.
                drPreP.Fecha_Final = DrFatsLinPre.CampoFecha(9, zSQL.FechaMaxima)
                ' A row reporting errors is logged and skipped, but its Linea number is already
                ' taken, so the kept rows can show a gap, such as 1 and 3.
                If drPreP.HasErrors Then
                    WriteLog("Revisar Líneas de Precios pactados del artículo " & DrFats.CampoCodigo(1), 1)
                Else
                    Art.Lin(4).Rows.Add(drPreP)
                End If
            Next DrGralLinPre

            'Insertamos las Referencias del Proveedor
            Filas = 0

            'Insertamos las Referencias del Proveedor - Códigos Alternativos
            For Each DrGralLinRef In TArticulosRefProveedor_FATS.Select("Codigo=" & DrFats.CampoCodigo(1))
                ' Alternative-code lines are matched like agreed prices, by the numeric Codigo
                ' column.
                DrFatsLinRef.Enlazar(DrGralLinRef)
                Filas += 1

                drRef = Art.Lin(5).NewRow
                drRef.Codigo = DrFats.CampoCodigo(1)
                drRef.Linea = Filas

                'Limpia los 0 a la izquierda para evitar problemas de comprobación al buscar artículos por codigo alternativo
                Dim s As String

                s = DrFatsLinRef.CampoString(2)

                ' When zRutinas.IsNumericoPuro accepts the code its leading zeros are stripped, so
                ' an accepted "000123" is stored as "123" and an all-zero code becomes empty;
                ' otherwise the text is stored as read.
                If zRutinas.IsNumericoPuro(s) Then
                    s = s.TrimStart("0"c)
                    drRef.Codigo_Alternativo = s
                Else
                    drRef.Codigo_Alternativo = s
                End If

                ' Supplier comes from line field 3 and units from field 6; fields 4 and 5 of the
                ' line are not read.
                drRef.Codigo_Proveedor = DrFatsLinRef.CampoCodigo(3)
                drRef.Unidades = DrFatsLinRef.CampoDecimal(6)
                ' Tipo is 1 when field 7 of the line is set and 3 otherwise; no other value is
                ' produced here.
                If DrFatsLinRef.CampoLogico(7) Then
                    drRef.Tipo = 1
                Else
                    drRef.Tipo = 3
                End If

                ' As with agreed prices, a rejected row keeps its consumed Linea number and the
                ' article is still saved without it.
                If drRef.HasErrors Then
                    WriteLog("Revisar Líneas de Códigos Alternativos del artículo " & DrFats.CampoCodigo(1), 1)
                Else
                    Art.Lin(5).Rows.Add(drRef)
                End If
            Next DrGralLinRef


            'Añadimos las lineas de Tarifa Facturar - Tarifas de precios con y sin iva:


            If AppConfiguration.EsGestion() Then

                ' Billing tarifa lines exist only in gestión mode. Each tarifa whose Con_Iva flag
                ' is set adds one line, and Linea counts only the lines created: with flags for
                ' tarifas 2 and 4 only, Linea 1 carries Codigo_Tarifa 2 and Linea 2 carries
                ' Codigo_Tarifa 4.
                Filas = 0
                If Es_Tarifa_1_Con_Iva Then
                    Filas += 1

                    drTarifa = Art.Lin(6).NewRow
                    ' Tarifa rows are keyed by Art.Article.Codigo, whereas the other line types
                    ' take the code from field 1 directly.
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 1
                    drTarifa.Linea = Filas

                    ' The Activa flag chooses the price column: when set, PVP1 goes to
                    ' Precio_Con_IVA and Precio_Sin_IVA is 0; when clear, the same PVP1 goes to
                    ' Precio_Sin_IVA and Precio_Con_IVA is 0. For PVP1 12.10 that gives 12.10 and
                    ' 0, or 0 and 12.10; the amount itself is never converted.
                    If Es_Tarifa_1_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP1
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP1
                    End If

                    ' Dto1 re-reads field 52, the same source as Article.Dto1; Dto2 is always 0.
                    drTarifa.Dto1 = DrFats.CampoDecimal(52)
                    drTarifa.Dto2 = 0
                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5
                    ' A rejected tarifa row has already taken its Linea number, so the next tarifa
                    ' line skips that number.
                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 1 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If

                ' Tarifas 2 to 5 repeat the tarifa 1 pattern with their own PVP and with discount
                ' fields 53, 54, 55 and 56 respectively.
                If Es_Tarifa_2_Con_Iva Then
                    Filas += 1

                    drTarifa = Art.Lin(6).NewRow
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 2
                    drTarifa.Linea = Filas

                    If Es_Tarifa_2_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP2
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP2
                    End If

                    drTarifa.Dto1 = DrFats.CampoDecimal(53)
                    drTarifa.Dto2 = 0

                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5

                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 2 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If

                If Es_Tarifa_3_Con_Iva Then
                    Filas += 1

                    drTarifa = Art.Lin(6).NewRow
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 3
                    drTarifa.Linea = Filas

                    If Es_Tarifa_3_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP3
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP3
                    End If

                    drTarifa.Dto1 = DrFats.CampoDecimal(54)
                    drTarifa.Dto2 = 0

                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5

                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 3 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If


                If Es_Tarifa_4_Con_Iva Then
                    Filas += 1
                    drTarifa = Art.Lin(6).NewRow
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 4
                    drTarifa.Linea = Filas

                    If Es_Tarifa_4_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP4
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP4
                    End If

                    drTarifa.Dto1 = DrFats.CampoDecimal(55)
                    drTarifa.Dto2 = 0

                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5

                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 4 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If


                If Es_Tarifa_5_Con_Iva Then
                    Filas += 1

                    drTarifa = Art.Lin(6).NewRow
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 5
                    drTarifa.Linea = Filas


                    If Es_Tarifa_5_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP5
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP5
                    End If

                    drTarifa.Dto1 = DrFats.CampoDecimal(56)
                    drTarifa.Dto2 = 0

                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5

                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 5 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If

            End If

            ' For talla/color articles the two dimensions are named Talla and Color and both are
            ' enabled; the lines below are built for any article with matching rows in the
            ' talla/color table, whether or not Articulo_TyC is set.
            If Art.Article.Articulo_TyC Then
                Art.Article.Nombre_DefinicionTyC_1 = "Talla"
                Art.Article.Nombre_DefinicionTyC_2 = "Color"
                Art.Article.Activar_DefinicionTyC_1 = True
                Art.Article.Activar_DefinicionTyC_2 = True
            End If
            ' The talla/color table has no numeric Codigo column, so rows are matched on the text
            ' of column C1 against field 1 read as a string; each matching row yields its own set
            ' of definitions and combinations.
            For Each DrGralLinTyc In TartiuclosTyc_FATS.Select("C1='" & DrFats.CampoString(1) & "'")

                DrFatsLinTyc.Enlazar(DrGralLinTyc)
                Dim Medida As Integer
                Dim FilasM As Integer
                Dim Material As Integer
                Dim Campo As Integer
                'Se precisan 2 líneas por código, una con las tallas y otra con los materiales
                '23/08/2025 Se cambia el orden y se vuelca primero lo que se llamo Medida


                'Cambiado a petición del cliente: lo que es material lo seguimos llamando material
                'lo que es medida se esta llamando talla. Van a tener predefinidas las familias

                FilasM = 0
                ' First dimension: source fields 2 to 21, up to 20 entries. Only non-blank fields
                ' create a definition, and Material numbers them consecutively, so blanks leave no
                ' gaps in Posicion_Visual and IdLinea.
                Material = 0
                For Campo = 2 To 21
                    DrTycDef = Art.Lin(7).NewRow
                    DrTycDef.Descripcion = DrFatsLinTyc.CampoString(Campo, 10)
                    ' Here whitespace-only descriptions count as blank because of Trim; the
                    ' second-dimension loop and the second pass compare without trimming.
                    If Not DrTycDef.Descripcion.Trim = "" Then
                        Material += 1
                        DrTycDef.Codigo = DrFats.CampoCodigo(1)
                        ' NumD 1 marks first-dimension definitions and NumD 2 second-dimension
                        ' ones; Posicion_Visual and IdLinea share the same consecutive number.
                        DrTycDef.NumD = 1
                        DrTycDef.Posicion_Visual = Material
                        DrTycDef.IdLinea = Material
                        ' FilasM counts every non-blank entry, including one then rejected for
                        ' errors, and sets how many first-dimension indexes the combination loop
                        ' uses.
                        FilasM += 1
                        If DrTycDef.HasErrors Then
                            WriteLog("Revisar Líneas de Talla y Color del artículo " & DrFats.CampoCodigo(1), 1)
                        Else
                            Art.Lin(7).Rows.Add(DrTycDef)
                        End If
                    End If
                Next

                Filas = 0
                Medida = 0
                ' Second dimension: fields 22 to 31, up to 10 entries, numbered the same way with
                ' Medida, while Filas counts them for the combination loop.
                For Campo = 22 To 31
                    DrTycDef = Art.Lin(7).NewRow
                    DrTycDef.Descripcion = DrFatsLinTyc.CampoString(Campo, 10)

                    If Not DrTycDef.Descripcion = "" Then
                        Medida += 1
                        DrTycDef.Codigo = DrFats.CampoCodigo(1)
                        DrTycDef.NumD = 2
                        DrTycDef.Posicion_Visual = Medida
                        DrTycDef.IdLinea = Medida
                        Filas += 1
                        If DrTycDef.HasErrors Then
                            WriteLog("Revisar Líneas de Precios pactados del artículo " & DrFats.CampoCodigo(1), 1)
                        Else
                            Art.Lin(7).Rows.Add(DrTycDef)
                        End If
                    End If
                Next

                ' Every pair of first- and second-dimension indexes gets one combination row: with
                ' 3 non-blank first-dimension fields and 2 second-dimension ones, six rows are
                ' made, D1 1 to 3 by D2 1 to 2, with D3 always 0. When either count is 0 no
                ' combination is made.
                For f1 = 1 To FilasM

                    For f2 = 1 To Filas
                        DrTyc = Art.Lin(8).NewRow
                        DrTyc.Articulo = DrFats.CampoCodigo(1)
                        DrTyc.D1 = f1
                        DrTyc.D2 = f2
                        DrTyc.D3 = 0
                        DrTyc.DtoReb1 = 0
                        DrTyc.DtoReb2 = 0
                        DrTyc.DtoReb3 = 0
                        DrTyc.PReb1 = 0
                        DrTyc.PReb2 = 0
                        DrTyc.PReb3 = 0
                        ' All five prices of a combination come from the same field, 51 plus the
                        ' first-dimension index, so price depends only on D1: D1 = 1 reads field
                        ' 52 and D1 = 20 reads field 71. The index is the compacted count, not the
                        ' number of the field that produced the definition.
                        DrTyc.PVP1 = DrFatsLinTyc.CampoDecimal(f1 + 51)
                        DrTyc.PVP2 = DrFatsLinTyc.CampoDecimal(f1 + 51)
                        DrTyc.PVP3 = DrFatsLinTyc.CampoDecimal(f1 + 51)
                        DrTyc.PVP4 = DrFatsLinTyc.CampoDecimal(f1 + 51)
                        DrTyc.PVP5 = DrFatsLinTyc.CampoDecimal(f1 + 51)
                        If Añadir_Talla_Material Then
                            ' When Añadir_Talla_Material is set, the alternative code joins a
                            ' position y = 20 * (D2 - 1) + D1 with the article code: D1 = 3, D2 =
                            ' 2 gives y = 23, and article 4567 gives "TC023" followed by
                            ' "0000000004567". Since D1 never exceeds 20, each pair gives a
                            ' different y, at most 200, which fits the three digits.
                            Dim y As Integer = 20 * (f2 - 1) + f1
                            DrTyc.CodigoAlternativo = "TC" & y.ToString("000") & DrTyc.Articulo.ToString("0000000000000")

                        Else
                            DrTyc.CodigoAlternativo = ""

                        End If
                        ' CodigoAlternativoBDP takes the next value of the shared counter, which
                        ' is then advanced whether or not the row is accepted.
                        DrTyc.CodigoAlternativoBDP = CodGrafTyC + 1
                        CodGrafTyC += 1
                        If DrTyc.HasErrors Then
                            WriteLog("Revisar Líneas de Precios TyC del artículo " & DrFats.CampoCodigo(1), 1)
                        Else
                            Art.Lin(8).Rows.Add(DrTyc)
                        End If
                    Next

                Next
            Next


            Art.Article.Descrip_Etiqueta_2 = ""
            Art.Article.Descrip_Etiqueta_3 = ""

            Art.Article.Es_Autoescandallado = False
            ' The kitchen description reads field 2 directly, so it stays empty when the source
            ' description is empty, even though Descripcion received the generic fallback.
            Art.Article.Descripcion_Cocina = DrFats.CampoString(2)

            Art.Article.Descripcion_Graf_Lin_3 = ""

            Art.Article.Libre1 = False
            Art.Article.Libre2 = False
            Art.Article.Libre3 = False
            ' PLU discount links for proportions, manual cost and offer settings are all cleared;
            ' none is read from the source.
            Art.Article.PLU_Descontar_Proporcion_2 = 0
            Art.Article.PLU_Descontar_Proporcion_3 = 0
            Art.Article.PLU_Descontar_Proporcion_4 = 0
            Art.Article.PLU_Descontar_Proporcion_5 = 0
            Art.Article.PLU_Descontar_Proporcion_6 = 0
            Art.Article.PLU_Descontar_Proporcion_7 = 0
            Art.Article.PLU_Descontar_Proporcion_8 = 0
            Art.Article.PLU_Descontar_Proporcion_9 = 0
            Art.Article.Activar_Coste_Manual_En_Ventas = False
            Art.Article.Coste_Manual = 0
            ' Offer dates are set to the minimum date and every offer type is zeroed, so no offer
            ' data is imported.
            Art.Article.Fecha_Inicial_Oferta = zSQL.FechaMinima
            Art.Article.Fecha_Final_Oferta = zSQL.FechaMinima
            Art.Article.Tipo_Oferta_Activa = 0
            Art.Article.Oferta1_Precio = 0
            Art.Article.Oferta1_Dto = 0
            Art.Article.Oferta2_Cada_x_Uds = 0
            Art.Article.Oferta2_TipoPrecio_Primeras = 0
            Art.Article.Oferta2_x_Uds_Regalo = 0
            Art.Article.Oferta2_Plu_Regalo = 0
            Art.Article.Oferta2_Dep_Regalo = 0
            Art.Article.Oferta2_Descrip_Regalo = ""
            Art.Article.Oferta3_Primeras_x_Uds = 0
            Art.Article.Oferta3_TipoPrecio_Primeras = 0
            Art.Article.Oferta3_Precio_Primeras = 0
            Art.Article.Oferta3_Siguientes_x_Uds = 0
            Art.Article.Oferta3_Precio_Siguientes = 0
            Art.Article.Oferta4_Cada_x_Uds = 0
            Art.Article.Oferta4_Precio = 0
            Art.Article.Oferta5_Desde_x_Uds_1 = 0
            Art.Article.Oferta5_Hasta_x_Uds_1 = 0
            Art.Article.Oferta5_Precio_1 = 0
            Art.Article.Oferta5_Descuento_1 = 0
            Art.Article.Oferta5_Desde_x_Uds_2 = 0
            Art.Article.Oferta5_Hasta_x_Uds_2 = 0
            Art.Article.Oferta5_Precio_2 = 0
            Art.Article.Oferta5_Descuento_2 = 0
            Art.Article.Oferta5_Desde_x_Uds_3 = 0
            Art.Article.Oferta5_Hasta_x_Uds_3 = 0
            Art.Article.Oferta5_Precio_3 = 0
            Art.Article.Oferta5_Descuento_3 = 0
            Art.Article.Oferta5_Desde_x_Uds_4 = 0
            Art.Article.Oferta5_Hasta_x_Uds_4 = 0
            Art.Article.Oferta5_Precio_4 = 0
            Art.Article.Oferta5_Descuento_4 = 0
            Art.Article.Prefijo_Texto_Oferta = ""
            Art.Article.Descripcion_Combinado = DrFats.CampoString(42)
            ' Menu, pack, supplement, fast-food and suggestion links are all set to 0.
            Art.Article.Es_PlatoDeMenu = False
            Art.Article.CodigoAsocMenu = 0
            Art.Article.CodigoAsocPack = 0
            Art.Article.CodigoAsocPerfilSuplementos = 0
            Art.Article.PerfilSuplementos_Jalsavelnda = 0
            Art.Article.CodigoAsocFastFood = 0
            Art.Article.CodigoAsocSugerencias = 0

            Art.Article.Descripcion_Combinado = DrFats.CampoString(42)

            Art.Article.UltimaFechaUPC = zSQL.FechaMinima
            ' An invalid display code from field 132 is replaced with 0 by the retry loop.
            Art.Article.Codigo_Maxipantalla_Asoc_Combinado = DrFats.CampoCodigo(132)

            ' SDO offer settings, entry and consumption settings, cloakroom and traceability
            ' options all get fixed neutral values for every imported article.
            Art.Article.SDO_Por_Cada_Unidad = 0

            Art.Article.SDO_Aplicar_x_Unidades = 0

            Art.Article.SDO_Tipo_Aplicar = 0

            Art.Article.SDO_Plu_Aplicar = 0

            Art.Article.SDO_Depar_Aplicar = 0

            Art.Article.SDO_Tipo_Precio_Aplicar = 0

            Art.Article.SDO_Desc_Texto_Oferta = ""

            Art.Article.Articulo_Entrada = False

            Art.Article.Comentario_TipoEntrada1 = ""

            Art.Article.Comentario_TipoEntrada2 = ""

            Art.Article.Comentario_TipoEntrada3 = ""

            Art.Article.Adulto_Menos = 0

            Art.Article.Tipo_Precio_Consumicion = 0

            Art.Article.Numero_Consumiciones_Entrada = 0

            Art.Article.Articulo_Apto_Menores = False

            Art.Article.Articulo_Con_Num_Serie = False

            Art.Article.Pedir_Relaciones_Publicas = False

            Art.Article.Opcion_Impresion_Entradas = 1

            Art.Article.Opcion_Impresion_Consumiciones = 1

            Art.Article.Disenyo_Entradas = ""

            Art.Article.Disenyo_Consumiciones = ""

            Art.Article.Es_Guardarropa = False

            Art.Article.Numero_Prendas = 0

            Art.Article.Num_Impresiones_Guardarropa = 0
            Art.Article.Codigo_ConfigGuardarropa = 0

            Art.Article.Articulo_Trazabilidad = False

            Art.Article.Perfil_Trazabilidad = 0

            ' Brand and type take the codes fixed before the loop, 1 or 0.
            Art.Article.Codigo_Marca = CodMarcaGral

            Art.Article.Codigo_TipoArticulo = CodTipoGral

            ' Purchase and sales blocks are off with empty reasons, and invoicing notes are
            ' cleared.
            Art.Article.Bloqueo_Compras = False
            Art.Article.Motivo_Bloqueo_Compras = ""

            Art.Article.Bloqueo_Ventas = False
            Art.Article.Motivo_Bloqueo_Ventas = ""

            Art.Article.Observaciones_Factur = ""

            '**** Datos para los entornos de Taxes ***
            'Importante: Si es servicio echarle un vistazo a su tipo entity_act_services para asignarle la categoria correcta, algo más adelante del codigo esta implementado
            'NIF_PROVEEDOR TEXT vacío
            'CLAVE_PR_AEAT TEXT 01
            'TIPO_PRODUCTO TEXT P
            'ENTITY_ACT_SERVICES TEXT A
            'CLAVE_EXONERACION TEXT E5
            If DrFats.CampoDecimal(27) = 2 OrElse DrFats.CampoDecimal(27) = 3 Then
                ' Only values 2 and 3 in field 27 make the article sellable at the TPV; every
                ' other value, 0 included, leaves it not sellable there.
                Art.Article.Es_Articulo_Vendible_TPV = True
            Else
                Art.Article.Es_Articulo_Vendible_TPV = False
            End If
            'true siempre, "ARTÍCULO RESTRINGIDO EMPRESA" se pone siempre a SI
            Art.Article.Es_Articulo_Vendible_Gestion = True

            'Apartado 4 de art.1 de la ley 20/2025, de sostenibilidad energética añade un nuevo concepto: punto verde.
            Art.Article.PuntoVerde_Por_Importe_Porcentaje = 0
            Art.Article.PuntoVerde_Importe = 0
            Art.Article.PuntoVerde_Porcentaje = 0
            Art.Article.PuntoVerde_IncluirEnElPrecio = False

            'Articulos web
            Art.Article.Articulo_Web = False
            ' Web options, PGC accounts and the invitation restriction are fixed to False or
            ' empty.
            Art.Article.ArticuloDestacable_Web = False
            Art.Article.Producto_Outlet = False
            Art.Article.KeyWords = ""

            'cuentas PGC
            Art.Article.Cuenta_PGC_Compras = ""
            Art.Article.Cuenta_PGC_Ventas = ""
            Art.Article.NO_VenderComoInvitacion = False

            Art.Article.CodigoAsocTratamiento = 0
            Art.Article.CodigoAsocBono = 0
            ' With ClasificarProductoServicio on, Producto_Servicio is 1 when the department read
            ' from field 40 is in nAbono and 2 otherwise; with it off it is always 1. It is
            ' computed before saving, so a department later replaced with 99 by the retry loop
            ' does not change it.
            If AppConfiguration.ClasificarProductoServicio() Then
                If nAbono.Contains(Art.Article.Cod_Depto_Venta) Then
                    Art.Article.Producto_Servicio = 1
                Else
                    Art.Article.Producto_Servicio = 2
                End If
            Else
                Art.Article.Producto_Servicio = 1
            End If
            ' RegimenIvaForzado is set to -1 for every imported article in both passes.
            Art.Article.RegimenIvaForzado = -1

            ' Columns already given a replacement value for this article. Declared with New inside
            ' the article loop, so it starts empty for each article.
            Dim ColumnasSustituidas As New List(Of String)
            ' Save loop: while Grabar fails, each column Art.Article reports in error is corrected
            ' from a known replacement and the save is retried. A column that fails again after
            ' its replacement, or one with no replacement, logs a message and leaves the loop, so
            ' this article is skipped without stopping the import.
            Do While Not Art.Grabar(False, True, True, True)

                ' GetColumnsInError lists the header columns flagged by the failed Grabar; an
                ' empty list means the failure is not tied to any column.
                Dim DaC As DataColumn() = Art.Article.GetColumnsInError()

                If DaC.Length > 0 Then
                    For Each dc As DataColumn In DaC
                        ' A column still rejected after its correction is handled as one without a known
                        ' correction.
                        Dim ColumnaError As String = If(ColumnasSustituidas.Contains(dc.ColumnName), "", dc.ColumnName)
                        ' The name is recorded every time, so a second failure of the same column
                        ' reaches Case Else. For example, an invalid VAT code is set to 99 and
                        ' retried; if 99 is rejected as well, the article is skipped.
                        ColumnasSustituidas.Add(dc.ColumnName)
                        Select Case ColumnaError
                            Case "Cod_IVA_Compra"
                                WriteLog("Código de Iva Compra " & DrFats.CampoCodigo(19) & " inexistente. Se configurará código 99", 1)
                                ' VAT codes fall back to 99, and the log keeps the source code so
                                ' the article can be traced.
                                Art.Article.Cod_IVA_Compra = 99
                                Continue For
                            Case "Codigo_IVA_Venta"
                                WriteLog("Código de Iva Venta  " & DrFats.CampoCodigo(67) & " inexistente. Se configurará código 99", 1)
                                Art.Article.Codigo_IVA_Venta = 99
                                Continue For
                            Case "Codigo_Maxipantalla_Asoc_Combinado"
                                WriteLog("Código de Maxipantalla  " & DrFats.CampoCodigo(132) & " inexistente, se configurará codigo 0", 1)
                                ' The display code falls back to 0, not 99.
                                Art.Article.Codigo_Maxipantalla_Asoc_Combinado = 0
                                Continue For
                            Case "CodFamilia"
                                WriteLog("Código de Familia  " & DrFats.CampoCodigo(3) & " inexistente. Se configurará código 99", 1)
                                ' Family and subfamily are corrected independently, so an article
                                ' may end with only one of them at 99.
                                Art.Article.CodFamilia = 99
                                Continue For
                            Case "CodSubfamilia"
                                WriteLog("Código de SubFamilia  " & DrFats.CampoCodigo(4) & " inexistente. Se configurará código 99", 1)
                                Art.Article.CodSubfamilia = 99
                                Continue For
                            Case "Proveedor_Por_Defecto"
                                WriteLog("Código de Proveedor  " & DrFats.CampoCodigo(135) & " inexistente. No se configurará", 1)
                                Art.Article.Proveedor_Por_Defecto = 0
                                Continue For
                            Case "Cod_Depto_Venta"
                                WriteLog("Código de Departamento  " & DrFats.CampoCodigo(40) & " inexistente. Se configurará código 99", 1)
                                Art.Article.Cod_Depto_Venta = 99
                                Continue For
                            ' Articulo_TyC gets no correction: the save is simply retried once,
                            ' and a second failure on it skips the article.
                            Case "Articulo_TyC"
                                Continue For
                            Case "Temporada"
                                WriteLog("Temporada  " & DrFats.CampoString(39, 4) & " inexistente. Se configurará código 99", 1)
                                ' The season falls back to "99", the same value given to
                                ' talla/color articles with an empty season.
                                Art.Article.Temporada = "99"
                                Continue For
                            ' Unknown columns end the attempt at once: the message goes to both
                            ' log levels, the remaining columns are not examined, and Exit Do
                            ' moves on to the next source article with this one not saved.
                            Case Else
                                Dim m As String
                                m = String.Format("Tabla {0} código {1} no generado. Error en columna {2}: {3}", New Object() {dc.Table.TableName, DrFats.CampoCodigo(1), dc.ColumnName, Art.CadenaExcepcion})
                                WriteLog(m, 2)
                                WriteLog(m, 1)
                                Exit Do
                        End Select
                    Next
                Else 'Si Daca no tiene errores es que es error grave de programación o que el error procede al nivel de datos.
                    ' A failure with no column errors ends the whole import and returns
                    ' Art.CadenaExcepcion; articles saved before this one are not undone here, and
                    ' the remaining articles are not imported.
                    Return Art.CadenaExcepcion
                End If
            Loop

        Next DrGral


        'Importamos Articulos con escandallos
        For Each DrGral In TArticulos_FATS.Select("C8='S'")

            ' Second pass: articles whose C8 column is 'S'. The header is filled much as in the
            ' first pass, but the escandallo lines and type are built from the component table
            ' before the totals are copied.
            DrFats.Enlazar(DrGral)
            _progressHandler?.Invoke("Importando Articulo " & DrFats.CampoCodigo(1) & " ...")

            Art.Nuevo(DrFats.CampoCodigo(1))

            Art.Article.Descripcion = DrFats.CampoString(2)

            'Esto corrige el codigo de familia y subfamilia creados en el paso de datos. Pasaba a veces
            'Que el articulo tenia un codigo 0 (antes null) que impedia el funcionamiento. Corregirlo en origen
            'Para dejarlo en 99
            If Art.Article.Descripcion = "" Then Art.Article.Descripcion = "Descripción Genérica"

            ' Header fields up to the escandallo flag repeat the first pass field for field.
            Art.Article.CodFamilia = DrFats.CampoCodigo(3)

            Art.Article.CodSubfamilia = DrFats.CampoCodigo(4)

            Art.Article.Es_Inventariable = DrFats.CampoLogico(24)

            Art.Article.Cod_IVA_Compra = DrFats.CampoCodigo(19)

            Art.Article.Uds_Iniciales = 0

            Art.Article.Importe_Inicial = 0

            Art.Article.Uds_Compra = 0

            Art.Article.Importe_Compra = 0

            Art.Article.PMC = 0

            Art.Article.UPC = 0

            Art.Article.Proveedor_Por_Defecto = 0

            Art.Article.Tipo_Envase_Unidad = ""

            Art.Article.Uds_Por_Caja = DrFats.CampoDecimal(35)

            Art.Article.Precio_Por_Caja = 0

            Art.Article.Emitir_Etiqueta = DrFats.CampoLogico(37)
            Art.Article.Descrip_Etiqueta_1 = DrFats.CampoString(123)

            Art.Article.Proporcion_Ud_Superior = 1


            Art.Article.Precio_Venta_Ud_Superior = 0

            ' Here Es_Escandallado from field 8 decides whether component lines are built; if it
            ' reads False, the article is saved without them even though C8 selected it.
            Art.Article.Es_Escandallado = DrFats.CampoLogico(8)

            'No dar valor a unidades escandalladas, se pierden, debemos hacer grabar 1 por cada linea de escandallo, para saber que esta escandallado
            'y luego sobreescribrir los valores. Comprobar que los valores no se corrompan respecto al campo tipo de código, escandallable o propio

            If Art.Article.Es_Escandallado Then


                ' Component article codes already handled for this article, used to keep only the
                ' first line for each component.
                Dim Escandallados As New List(Of Long)

                ' LineasEsc holds this article's component lines only to choose the escandallo
                ' type; the same Select runs again for the loop below.
                Dim LineasEsc As DataRow() = TArticulosEscandallos_FATS.Select("Codigo=" & DrFats.CampoCodigo(1))
                If LineasEsc.Length > 0 Then
                    ' If column index 1 of the first component line, read by zero-based DataRow
                    ' index, equals the article code, the article gets Tipo_Escandallo 2 and
                    ' auto-escandallo; otherwise type 3. With no component lines neither property
                    ' is set here.
                    If DrFats.CampoCodigo(1) = CLng(LineasEsc(0)(1)) Then
                        Art.Article.Tipo_Escandallo = 2
                        Art.Article.Es_Autoescandallado = True
                    Else
                        Art.Article.Tipo_Escandallo = 3
                        Art.Article.Es_Autoescandallado = False
                    End If
                End If

                ' FilasEsc is reset only inside this branch, so when Es_Escandallado reads False
                ' it still holds the count from the previous article, and the retry loop's
                ' Es_Escandallado case sees that count.
                FilasEsc = 0
                'Insertamos Líneas de escandallos
                For Each DrGralLinEsc In TArticulosEscandallos_FATS.Select("Codigo=" & DrFats.CampoCodigo(1))

                    DrFatsLinEsc.Enlazar(DrGralLinEsc)
                    ' A component code seen earlier for this article is skipped without using a
                    ' line number; lines for components 10, 20 and 10 give Linea 1 and 2 only.
                    If Escandallados.Contains(DrFatsLinEsc.CampoCodigo(2)) Then
                        Continue For
                    End If
                    FilasEsc += 1

                    ' Each kept line copies the component code from line field 2, its description
                    ' from field 3, units from field 4 and cost figures from fields 5 to 8.
                    drEsc = Art.Lin(1).NewRow
                    drEsc.Codigo = DrFats.CampoCodigo(1)
                    drEsc.Linea = FilasEsc
                    drEsc.Articulo = DrFatsLinEsc.CampoCodigo(2)

                    drEsc.Descripcion = DrFatsLinEsc.CampoString(3)
                    drEsc.Unidades = DrFatsLinEsc.CampoDecimal(4)
                    drEsc.PMC = DrFatsLinEsc.CampoDecimal(5)
                    drEsc.UPC = DrFatsLinEsc.CampoDecimal(6)
                    drEsc.Total_A_PMC = DrFatsLinEsc.CampoDecimal(7)
                    drEsc.Total_A_UPC = DrFatsLinEsc.CampoDecimal(8)
                    If drEsc.HasErrors Then
                        WriteLog("Revisar Escandallos del artículo " & DrFats.CampoCodigo(1), 1)
                        ' A rejected line gives back its number so the next kept line continues
                        ' the sequence: components A, B (rejected) and C are stored as Linea 1 and
                        ' 2.
                        FilasEsc -= 1
                    Else
                        Art.Lin(1).Rows.Add(drEsc)
                    End If

                    ' The component is marked as seen even when its line was rejected, so a later
                    ' line for the same component is not tried.
                    Escandallados.Add(DrFatsLinEsc.CampoCodigo(2))
                Next DrGralLinEsc

            End If

            ' Header totals are copied from fields 9 to 11 after the lines are built and are not
            ' recomputed from them; the retry loop may still change Uds_Escandalladas.
            Art.Article.Uds_Escandalladas = DrFats.CampoDecimal(9)
            Art.Article.Total_Escandallo_A_PMC = DrFats.CampoDecimal(10)
            Art.Article.Total_Escandallo_A_UPC = DrFats.CampoDecimal(11)

            Art.Article.Cambiar_PVP_Entrar_AlbaC = False

            Art.Article.Por_Increm_Precio_1 = 0

            Art.Article.Por_Increm_Precio_2 = 0

            Art.Article.Por_Increm_Precio_3 = 0

            Art.Article.Por_Increm_Precio_4 = 0

            Art.Article.Por_Increm_Precio_5 = 0

            Art.Article.Tipo_Redondeo = 1

            Art.Article.Multiplo_Redondeo = 0

            Art.Article.No_Dto_Compra_Calculo_Coste = False

            Art.Article.Cambiar_Precio_Si_Result_Mayor_Actual = False

            Art.Article.Es_Coeficientes = False

            Art.Article.Cod_Depto_Venta = DrFats.CampoCodigo(40)

            Try
                NombreArchivo = My.Computer.FileSystem.GetName(DrFats.CampoString(41))
                If NombreArchivo <> "" Then
                    NombreArchivo = Ruta & NombreArchivo
                End If
            Catch ex As Exception
                NombreArchivo = ""
            End Try
            Art.Article.Ruta_Grafico = NombreArchivo

            Art.Article.Descripcion_Abreviada = DrFats.CampoString(42)

            Art.Article.Descripcion_Ticket = DrFats.CampoString(43)

            Art.Article.Descripcion_Display = DrFats.CampoString(44)

            Art.Article.Descripcion_Graf_Lin_1 = DrFats.CampoString(45)

            Art.Article.Descripcion_Graf_Lin_2 = DrFats.CampoString(46)

            Art.Article.Color_Fondo = RGB(0, 170, 0)

            Art.Article.Color_Letra = RGB(255, 255, 255)

            Art.Article.Codigo_IVA_Venta = DrFats.CampoCodigo(67)

            Art.Article.Impresora_Aux = DrFats.CampoDecimal(130).ToString

            Art.Article.Es_Vendible = DrFats.CampoLogico(70)

            Art.Article.Es_Descripcion_Libre = DrFats.CampoLogico(131)

            Art.Article.Es_Confirmacion_Precio = False

            Art.Article.Es_Peso = DrFats.CampoLogico(69)

            Art.Article.Es_Comisionable = DrFats.CampoLogico(71)

            Art.Article.Es_Articulo_Dos_Por_Uno = DrFats.CampoLogico(80)

            Art.Article.Es_No_Imprimir_Ticket_Si_Cero = False

            Art.Article.Es_No_Avisar_Si_Precio_O_Uds_Cero = False

            Art.Article.Es_Avisar_Modific_Precio_Peso = False

            Art.Article.Articulo_TyC = DrFats.CampoLogico(38)

            If DrFats.CampoString(39, 4) = "1" Then
                Art.Article.Temporada = "BDP" & DrFats.CampoString(39, 4)
            Else
                Art.Article.Temporada = DrFats.CampoString(39, 4)
            End If

            ' Season defaults as in the first pass. Unlike there, Aplicar_Precio_PorTyc below
            ' depends only on field 119, so an article without talla/color can still have it True.
            If Art.Article.Articulo_TyC AndAlso Art.Article.Temporada = "" Then
                Art.Article.Temporada = "99"
            End If

            'Decíamos y hemos establecido que si al artículo se le añade una T en la definicion de temporada
            'esto significaba que no queria que se aplicara el precio de los artículos TYC.
            'Se establece un check en artículos para ser compatibles con esto
            Art.Article.Aplicar_Precio_PorTyc = Not DrFats.CampoLogico(119)

            Art.Article.Precio_Rebajas_1 = 0

            Art.Article.Precio_Rebajas_2 = 0

            Art.Article.Precio_Rebajas_3 = 0

            Art.Article.Sumar_Restar_AlFinal = 0

            Art.Article.Modelo = ""

            ' Prices, discounts, commissions, proportions and combinations use the same source
            ' fields as the first pass.
            Art.Article.PVP1 = DrFats.CampoDecimal(47)

            Art.Article.PVP2 = DrFats.CampoDecimal(48)

            Art.Article.PVP3 = DrFats.CampoDecimal(49)

            Art.Article.PVP4 = DrFats.CampoDecimal(50)

            Art.Article.PVP5 = DrFats.CampoDecimal(51)

            Art.Article.Dto1 = DrFats.CampoDecimal(52)

            Art.Article.Dto2 = DrFats.CampoDecimal(53)

            Art.Article.Dto3 = DrFats.CampoDecimal(54)

            Art.Article.Dto4 = DrFats.CampoDecimal(55)

            Art.Article.Dto5 = DrFats.CampoDecimal(56)

            Art.Article.AplicarDtosDelArticuloEn_Combinados = False

            Art.Article.AplicarDtosDelArticuloEn_Proporciones = False

            Art.Article.AplicarDtosDelArticuloEn_Tyc = False

            Art.Article.Por_Comision1 = DrFats.CampoDecimal(72)

            Art.Article.Por_Comision2 = DrFats.CampoDecimal(73)

            Art.Article.Por_Comision3 = DrFats.CampoDecimal(74)

            Art.Article.Por_Comision4 = DrFats.CampoDecimal(75)

            Art.Article.Por_Comision5 = DrFats.CampoDecimal(76)

            Art.Article.Descripcion_Proporcion_1 = ""

            Art.Article.Es_Activar_Proporcion_2 = DrFats.CampoLogico(82)

            Art.Article.Es_Activar_Proporcion_3 = DrFats.CampoLogico(90)

            Art.Article.Es_Activar_Proporcion_4 = False

            Art.Article.Es_Activar_Proporcion_5 = False

            Art.Article.Es_Activar_Proporcion_6 = False

            Art.Article.Es_Activar_Proporcion_7 = False

            Art.Article.Es_Activar_Proporcion_8 = False

            Art.Article.Es_Activar_Proporcion_9 = False

            Art.Article.Cantidad_Descontar_Proporcion_2 = DrFats.CampoDecimal(89)

            Art.Article.Cantidad_Descontar_Proporcion_3 = DrFats.CampoDecimal(97)

            Art.Article.Cantidad_Descontar_Proporcion_4 = 0

            Art.Article.Cantidad_Descontar_Proporcion_5 = 0

            Art.Article.Cantidad_Descontar_Proporcion_6 = 0

            Art.Article.Cantidad_Descontar_Proporcion_7 = 0

            Art.Article.Cantidad_Descontar_Proporcion_8 = 0

            Art.Article.Cantidad_Descontar_Proporcion_9 = 0

            Art.Article.Descripcion_Proporcion_2 = DrFats.CampoString(83)

            Art.Article.Descripcion_Proporcion_3 = DrFats.CampoString(91)

            Art.Article.Descripcion_Proporcion_4 = ""

            Art.Article.Descripcion_Proporcion_5 = ""

            Art.Article.Descripcion_Proporcion_6 = ""

            Art.Article.Descripcion_Proporcion_7 = ""

            Art.Article.Descripcion_Proporcion_8 = ""

            Art.Article.Descripcion_Proporcion_9 = ""

            Art.Article.PVP1_Proporcion_2 = DrFats.CampoDecimal(84)

            Art.Article.PVP1_Proporcion_3 = DrFats.CampoDecimal(92)

            Art.Article.PVP1_Proporcion_4 = 0

            Art.Article.PVP1_Proporcion_5 = 0

            Art.Article.PVP1_Proporcion_6 = 0

            Art.Article.PVP1_Proporcion_7 = 0

            Art.Article.PVP1_Proporcion_8 = 0

            Art.Article.PVP1_Proporcion_9 = 0

            Art.Article.PVP2_Proporcion_2 = DrFats.CampoDecimal(85)

            Art.Article.PVP2_Proporcion_3 = DrFats.CampoDecimal(93)

            Art.Article.PVP2_Proporcion_4 = 0

            Art.Article.PVP2_Proporcion_5 = 0

            Art.Article.PVP2_Proporcion_6 = 0

            Art.Article.PVP2_Proporcion_7 = 0

            Art.Article.PVP2_Proporcion_8 = 0

            Art.Article.PVP2_Proporcion_9 = 0

            Art.Article.PVP3_Proporcion_2 = DrFats.CampoDecimal(86)

            Art.Article.PVP3_Proporcion_3 = DrFats.CampoDecimal(94)

            Art.Article.PVP3_Proporcion_4 = 0

            Art.Article.PVP3_Proporcion_5 = 0

            Art.Article.PVP3_Proporcion_6 = 0

            Art.Article.PVP3_Proporcion_7 = 0

            Art.Article.PVP3_Proporcion_8 = 0

            Art.Article.PVP3_Proporcion_9 = 0

            Art.Article.PVP4_Proporcion_2 = DrFats.CampoDecimal(87)

            Art.Article.PVP4_Proporcion_3 = DrFats.CampoDecimal(95)

            Art.Article.PVP4_Proporcion_4 = 0

            Art.Article.PVP4_Proporcion_5 = 0

            Art.Article.PVP4_Proporcion_6 = 0

            Art.Article.PVP4_Proporcion_7 = 0

            Art.Article.PVP4_Proporcion_8 = 0

            Art.Article.PVP4_Proporcion_9 = 0

            Art.Article.PVP5_Proporcion_2 = DrFats.CampoDecimal(88)

            Art.Article.PVP5_Proporcion_3 = DrFats.CampoDecimal(96)

            Art.Article.PVP5_Proporcion_4 = 0

            Art.Article.PVP5_Proporcion_5 = 0

            Art.Article.PVP5_Proporcion_6 = 0

            Art.Article.PVP5_Proporcion_7 = 0

            Art.Article.PVP5_Proporcion_8 = 0

            Art.Article.PVP5_Proporcion_9 = 0

            ' In this pass the comment profile is 1 whatever UsaPerfilComentarios says, as the log
            ' line written after both passes reports.
            Art.Article.Codigo_Perfil_Comentario = 1

            Art.Article.PerfilComentarios_Jalsavelnda = 0

            Art.Article.Articulo_Con_Alergias = False

            Art.Article.Descripcion_Ampliada = ""

            Art.Article.Descripcion_Adicional = ""

            Art.Article.PerfilComentarios_SyleNex = 0

            Art.Article.RutaGrafico_SyleNex = ""

            Art.Article.Es_Combinable = DrFats.CampoLogico(68)

            Art.Article.Precio_Base_Combinado_1 = DrFats.CampoDecimal(57)

            Art.Article.Precio_Base_Combinado_2 = DrFats.CampoDecimal(58)

            Art.Article.Precio_Base_Combinado_3 = DrFats.CampoDecimal(59)

            Art.Article.Precio_Base_Combinado_4 = DrFats.CampoDecimal(60)

            Art.Article.Precio_Base_Combinado_5 = DrFats.CampoDecimal(61)

            Art.Article.Precio_Aux_Combinado_1 = DrFats.CampoDecimal(62)

            Art.Article.Precio_Aux_Combinado_2 = DrFats.CampoDecimal(63)

            Art.Article.Precio_Aux_Combinado_3 = DrFats.CampoDecimal(64)

            Art.Article.Precio_Aux_Combinado_4 = DrFats.CampoDecimal(65)

            Art.Article.Precio_Aux_Combinado_5 = DrFats.CampoDecimal(66)

            Art.Article.Es_Activar_Siempre_Combinado = False

            Art.Article.Obligatoriedad_Combinado = 3

            Art.Article.Tipo_Asociacion_Combinado = DrFats.CampoDecimal(121)

            Art.Article.Codigo_Depto_Asoc_Combinado = DrFats.CampoCodigo(120)

            'Campos añadidos recientemente de puntos VellaLio
            Art.Article.Es_Articulo_Con_Puntos = DrFats.CampoLogico(124)
            Art.Article.Puntos_Extra = DrFats.CampoDecimal(125)
            Art.Article.Puntos_Por_Cada_X_Importe = 0
            Art.Article.Puntos_Regalar_Y_Puntos = 0

            'Sólo FATS
            Art.Article.Es_Articulo_Regalo = DrFats.CampoLogico(126)
            Art.Article.Puntos_Necesarios_Articulo_Regalo = DrFats.CampoDecimal(127)

            Art.Article.Es_Modificado_Etiquetas = DrFats.CampoLogico(81)

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_1 = False

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_2 = False

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_3 = False

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_4 = False

            Art.Article.Es_Modificado_Etiquetas_PrecioDto_5 = False

            Art.Article.ActivarComentAuto = False

            Art.Article.Precio_Modificable = DrFats.CampoLogico(134)

            Art.Article.Articulo_Inactivo = False

            Art.Article.FechaUltimaModificacion = zSQL.FechaMinima

            ' Agreed prices, alternative codes and tarifas are built exactly as in the first pass.
            Filas = 0
            'Insertamos los Precios Pactados
            For Each DrGralLinPre In TArticulosPrecios_FATS.Select("Codigo=" & DrFats.CampoCodigo(1))

                DrFatsLinPre.Enlazar(DrGralLinPre)
                Filas += 1

                drPreP = Art.Lin(4).NewRow
                drPreP.Codigo = DrFats.CampoCodigo(1)
                drPreP.Numero = 1
                drPreP.Linea = Filas
                drPreP.Codigo_Proveedor = DrFatsLinPre.CampoCodigo(2)
                drPreP.Precio = DrFatsLinPre.CampoDecimal(4)
                drPreP.Dto = DrFatsLinPre.CampoDecimal(5)
                drPreP.Uds_Regaladas = DrFatsLinPre.CampoDecimal(6)
                drPreP.Intervalo_Uds_Regaladas = DrFatsLinPre.CampoDecimal(7)
                drPreP.Fecha_Inicial = DrFatsLinPre.CampoFecha(8)
                drPreP.Fecha_Final = DrFatsLinPre.CampoFecha(9, zSQL.FechaMaxima)
                If drPreP.HasErrors Then
                    WriteLog("Revisar Líneas de Precios pactados del artículo " & DrFats.CampoCodigo(1), 1)
                Else
                    Art.Lin(4).Rows.Add(drPreP)
                End If
            Next DrGralLinPre

            'Insertamos las Referencias del Proveedor
            Filas = 0

            'Insertamos las Referencias del Proveedor - Códigos Alternativos
            For Each DrGralLinRef In TArticulosRefProveedor_FATS.Select("Codigo=" & DrFats.CampoCodigo(1))
                DrFatsLinRef.Enlazar(DrGralLinRef)
                Filas += 1

                drRef = Art.Lin(5).NewRow
                drRef.Codigo = DrFats.CampoCodigo(1)
                drRef.Linea = Filas

                'Limpia los 0 a la izquierda para evitar problemas de comprobación al buscar artículos por codigo alternativo
                Dim s As String
                s = DrFatsLinRef.CampoString(2)

                If zRutinas.IsNumericoPuro(s) Then
                    s = s.TrimStart("0"c)
                    drRef.Codigo_Alternativo = s
                Else
                    drRef.Codigo_Alternativo = s
                End If
                drRef.Codigo_Proveedor = DrFatsLinRef.CampoCodigo(3)
                drRef.Unidades = DrFatsLinRef.CampoDecimal(6)
                If DrFatsLinRef.CampoLogico(7) Then
                    drRef.Tipo = 1
                Else
                    drRef.Tipo = 3
                End If

                If drRef.HasErrors Then
                    WriteLog("Revisar Líneas de Códigos Alternativos del artículo " & DrFats.CampoCodigo(1), 1)
                Else
                    Art.Lin(5).Rows.Add(drRef)
                End If
            Next DrGralLinRef

            'Añadimos las lineas de Tarifa Facturar - Tarifas de precios con y sin iva:

            If AppConfiguration.EsGestion() Then

                Filas = 0
                If Es_Tarifa_1_Con_Iva Then
                    Filas += 1

                    drTarifa = Art.Lin(6).NewRow
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 1
                    drTarifa.Linea = Filas

                    If Es_Tarifa_1_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP1
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP1
                    End If

                    drTarifa.Dto1 = DrFats.CampoDecimal(52)
                    drTarifa.Dto2 = 0
                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5
                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 1 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If

                If Es_Tarifa_2_Con_Iva Then
                    Filas += 1

                    drTarifa = Art.Lin(6).NewRow
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 2
                    drTarifa.Linea = Filas

                    If Es_Tarifa_2_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP2
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP2
                    End If

                    drTarifa.Dto1 = DrFats.CampoDecimal(53)
                    drTarifa.Dto2 = 0

                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5

                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 2 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If

                If Es_Tarifa_3_Con_Iva Then
                    Filas += 1

                    drTarifa = Art.Lin(6).NewRow
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 3
                    drTarifa.Linea = Filas

                    If Es_Tarifa_3_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP3
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP3
                    End If

                    drTarifa.Dto1 = DrFats.CampoDecimal(54)
                    drTarifa.Dto2 = 0

                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5

                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 3 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If


                If Es_Tarifa_4_Con_Iva Then
                    Filas += 1
                    drTarifa = Art.Lin(6).NewRow
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 4
                    drTarifa.Linea = Filas

                    If Es_Tarifa_4_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP4
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP4
                    End If

                    drTarifa.Dto1 = DrFats.CampoDecimal(55)
                    drTarifa.Dto2 = 0

                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5

                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 4 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If


                If Es_Tarifa_5_Con_Iva Then
                    Filas += 1

                    drTarifa = Art.Lin(6).NewRow
                    drTarifa.Codigo = Art.Article.Codigo
                    drTarifa.Codigo_Tarifa = 5
                    drTarifa.Linea = Filas


                    If Es_Tarifa_5_Activa Then
                        drTarifa.Precio_Con_IVA = Art.Article.PVP5
                        drTarifa.Precio_Sin_IVA = 0
                    Else
                        drTarifa.Precio_Con_IVA = 0
                        drTarifa.Precio_Sin_IVA = Art.Article.PVP5
                    End If

                    drTarifa.Dto1 = DrFats.CampoDecimal(56)
                    drTarifa.Dto2 = 0

                    drTarifa.Comision1 = Art.Article.Por_Comision1
                    drTarifa.Comision2 = Art.Article.Por_Comision2
                    drTarifa.Comision3 = Art.Article.Por_Comision3
                    drTarifa.Comision4 = Art.Article.Por_Comision4
                    drTarifa.Comision5 = Art.Article.Por_Comision5

                    If drTarifa.HasErrors Then
                        WriteLog("Revisar Tarifa 5 del artículo " & DrFats.CampoCodigo(1), 1)
                    Else
                        Art.Lin(6).Rows.Add(drTarifa)
                    End If
                End If

            End If

            If Art.Article.Articulo_TyC Then
                Art.Article.Nombre_DefinicionTyC_1 = "Talla"
                Art.Article.Nombre_DefinicionTyC_2 = "Color"
                Art.Article.Activar_DefinicionTyC_1 = True
                Art.Article.Activar_DefinicionTyC_2 = True
            End If
            ' Talla/color lines follow the first pass, with the differences noted below.
            For Each DrGralLinTyc In TartiuclosTyc_FATS.Select("C1='" & DrFats.CampoString(1) & "'")

                DrFatsLinTyc.Enlazar(DrGralLinTyc)
                Dim Medida As Integer
                Dim FilasM As Integer
                Dim Material As Integer
                'Se precisan 2 líneas por código, una con las tallas y otra con los materiales
                '23/08/2025 Se cambia el orden y se vuelca primero lo que se llamo Medida


                'Cambiado a petición del cliente: lo que es material lo seguimos llamando material
                'lo que es medida se esta llamando talla. Van a tener predefinidas las familias

                FilasM = 0
                Material = 0
                ' Here the loop variable f1 is the source field number for the definitions; it is
                ' reused afterwards as the first-dimension index.
                For f1 = 2 To 21
                    DrTycDef = Art.Lin(7).NewRow
                    DrTycDef.Descripcion = DrFatsLinTyc.CampoString(f1, 10)
                    ' Unlike the first pass, this check does not trim, so a description made only
                    ' of spaces creates a definition.
                    If Not DrTycDef.Descripcion = "" Then
                        Material += 1
                        DrTycDef.Codigo = DrFats.CampoCodigo(1)
                        DrTycDef.NumD = 1
                        DrTycDef.Posicion_Visual = Material
                        DrTycDef.IdLinea = Material
                        FilasM += 1
                        If DrTycDef.HasErrors Then
                            WriteLog("Revisar Líneas de Talla y Color del artículo " & DrFats.CampoCodigo(1), 1)
                        Else
                            Art.Lin(7).Rows.Add(DrTycDef)
                        End If
                    End If
                Next

                Filas = 0
                Medida = 0
                For f1 = 22 To 31
                    DrTycDef = Art.Lin(7).NewRow
                    DrTycDef.Descripcion = DrFatsLinTyc.CampoString(f1, 10)
                    If Not DrTycDef.Descripcion = "" Then
                        Medida += 1
                        DrTycDef.Codigo = DrFats.CampoCodigo(1)
                        DrTycDef.NumD = 2
                        DrTycDef.Posicion_Visual = Medida
                        DrTycDef.IdLinea = Medida
                        Filas += 1
                        If DrTycDef.HasErrors Then
                            WriteLog("Revisar Líneas de Precios pactados del artículo " & DrFats.CampoCodigo(1), 1)
                        Else
                            Art.Lin(7).Rows.Add(DrTycDef)
                        End If
                    End If
                Next

                ' Combinations are built as in the first pass, D1 by D2, with every price taken
                ' from field f1 + 51.
                For f1 = 1 To FilasM

                    For f2 = 1 To Filas
                        DrTyc = Art.Lin(8).NewRow
                        DrTyc.Articulo = DrFats.CampoCodigo(1)
                        ' In this pass CodigoAlternativo is always empty, whatever
                        ' Añadir_Talla_Material says.
                        DrTyc.CodigoAlternativo = ""
                        ' CodigoAlternativoBDP continues the counter left by the first pass, so
                        ' numbers stay distinct across both passes.
                        DrTyc.CodigoAlternativoBDP = CodGrafTyC + 1
                        DrTyc.D1 = f1
                        DrTyc.D2 = f2
                        DrTyc.D3 = 0
                        DrTyc.DtoReb1 = 0
                        DrTyc.DtoReb2 = 0
                        DrTyc.DtoReb3 = 0
                        DrTyc.PReb1 = 0
                        DrTyc.PReb2 = 0
                        DrTyc.PReb3 = 0
                        DrTyc.PVP1 = DrFatsLinTyc.CampoDecimal(f1 + 51)
                        DrTyc.PVP2 = DrFatsLinTyc.CampoDecimal(f1 + 51)
                        DrTyc.PVP3 = DrFatsLinTyc.CampoDecimal(f1 + 51)
                        DrTyc.PVP4 = DrFatsLinTyc.CampoDecimal(f1 + 51)
                        DrTyc.PVP5 = DrFatsLinTyc.CampoDecimal(f1 + 51)

                        CodGrafTyC += 1

                        If DrTyc.HasErrors Then
                            WriteLog("Revisar Líneas de Precios TyC del artículo " & DrFats.CampoCodigo(1), 1)
                        Else
                            Art.Lin(8).Rows.Add(DrTyc)
                        End If
                    Next

                Next
            Next


            Art.Article.Descrip_Etiqueta_2 = ""
            Art.Article.Descrip_Etiqueta_3 = ""
            ' Descripcion_Cocina again uses raw field 2, without the generic description fallback.
            Art.Article.Descripcion_Cocina = DrFats.CampoString(2)

            Art.Article.Descripcion_Graf_Lin_3 = ""

            Art.Article.Libre1 = False
            Art.Article.Libre2 = False
            Art.Article.Libre3 = False
            Art.Article.PLU_Descontar_Proporcion_2 = 0
            Art.Article.PLU_Descontar_Proporcion_3 = 0
            Art.Article.PLU_Descontar_Proporcion_4 = 0
            Art.Article.PLU_Descontar_Proporcion_5 = 0
            Art.Article.PLU_Descontar_Proporcion_6 = 0
            Art.Article.PLU_Descontar_Proporcion_7 = 0
            Art.Article.PLU_Descontar_Proporcion_8 = 0
            Art.Article.PLU_Descontar_Proporcion_9 = 0
            Art.Article.Activar_Coste_Manual_En_Ventas = False
            Art.Article.Coste_Manual = 0
            Art.Article.Fecha_Inicial_Oferta = zSQL.FechaMinima
            Art.Article.Fecha_Final_Oferta = zSQL.FechaMinima
            Art.Article.Tipo_Oferta_Activa = 0
            Art.Article.Oferta1_Precio = 0
            Art.Article.Oferta1_Dto = 0
            Art.Article.Oferta2_Cada_x_Uds = 0
            Art.Article.Oferta2_TipoPrecio_Primeras = 0
            Art.Article.Oferta2_x_Uds_Regalo = 0
            Art.Article.Oferta2_Plu_Regalo = 0
            Art.Article.Oferta2_Dep_Regalo = 0
            Art.Article.Oferta2_Descrip_Regalo = ""
            Art.Article.Oferta3_Primeras_x_Uds = 0
            Art.Article.Oferta3_TipoPrecio_Primeras = 0
            Art.Article.Oferta3_Precio_Primeras = 0
            Art.Article.Oferta3_Siguientes_x_Uds = 0
            Art.Article.Oferta3_Precio_Siguientes = 0
            Art.Article.Oferta4_Cada_x_Uds = 0
            Art.Article.Oferta4_Precio = 0
            Art.Article.Oferta5_Desde_x_Uds_1 = 0
            Art.Article.Oferta5_Hasta_x_Uds_1 = 0
            Art.Article.Oferta5_Precio_1 = 0
            Art.Article.Oferta5_Descuento_1 = 0
            Art.Article.Oferta5_Desde_x_Uds_2 = 0
            Art.Article.Oferta5_Hasta_x_Uds_2 = 0
            Art.Article.Oferta5_Precio_2 = 0
            Art.Article.Oferta5_Descuento_2 = 0
            Art.Article.Oferta5_Desde_x_Uds_3 = 0
            Art.Article.Oferta5_Hasta_x_Uds_3 = 0
            Art.Article.Oferta5_Precio_3 = 0
            Art.Article.Oferta5_Descuento_3 = 0
            Art.Article.Oferta5_Desde_x_Uds_4 = 0
            Art.Article.Oferta5_Hasta_x_Uds_4 = 0
            Art.Article.Oferta5_Precio_4 = 0
            Art.Article.Oferta5_Descuento_4 = 0
            Art.Article.Prefijo_Texto_Oferta = ""
            Art.Article.Descripcion_Combinado = DrFats.CampoString(42)
            Art.Article.Es_PlatoDeMenu = False
            Art.Article.CodigoAsocMenu = 0
            Art.Article.CodigoAsocPerfilSuplementos = 0
            Art.Article.PerfilSuplementos_Jalsavelnda = 0
            Art.Article.CodigoAsocPack = 0
            Art.Article.CodigoAsocFastFood = 0
            Art.Article.CodigoAsocSugerencias = 0

            Art.Article.Descripcion_Combinado = DrFats.CampoString(42)

            ' This pass stamps the current time; the first pass uses zSQL.FechaMinima.
            Art.Article.UltimaFechaUPC = Date.Now
            ' As in the first pass, the display code may be reset to 0 by the retry loop.
            Art.Article.Codigo_Maxipantalla_Asoc_Combinado = DrFats.CampoCodigo(132)

            Art.Article.SDO_Por_Cada_Unidad = 0

            Art.Article.SDO_Aplicar_x_Unidades = 0

            Art.Article.SDO_Tipo_Aplicar = 0

            Art.Article.SDO_Plu_Aplicar = 0

            Art.Article.SDO_Depar_Aplicar = 0

            Art.Article.SDO_Tipo_Precio_Aplicar = 0

            Art.Article.SDO_Desc_Texto_Oferta = ""

            Art.Article.Articulo_Entrada = False

            Art.Article.Comentario_TipoEntrada1 = ""

            Art.Article.Comentario_TipoEntrada2 = ""

            Art.Article.Comentario_TipoEntrada3 = ""

            Art.Article.Adulto_Menos = 0

            Art.Article.Tipo_Precio_Consumicion = 0

            Art.Article.Numero_Consumiciones_Entrada = 0

            Art.Article.Articulo_Apto_Menores = False

            Art.Article.Articulo_Con_Num_Serie = False

            Art.Article.Pedir_Relaciones_Publicas = False

            Art.Article.Opcion_Impresion_Entradas = 1

            Art.Article.Opcion_Impresion_Consumiciones = 1

            Art.Article.Disenyo_Entradas = ""

            Art.Article.Disenyo_Consumiciones = ""

            Art.Article.Es_Guardarropa = False

            Art.Article.Numero_Prendas = 0

            Art.Article.Num_Impresiones_Guardarropa = 0
            Art.Article.Codigo_ConfigGuardarropa = 0

            Art.Article.Articulo_Trazabilidad = False

            Art.Article.Perfil_Trazabilidad = 0

            Art.Article.Codigo_Marca = CodMarcaGral

            Art.Article.Codigo_TipoArticulo = CodTipoGral

            Art.Article.Bloqueo_Compras = False
            Art.Article.Motivo_Bloqueo_Compras = ""

            Art.Article.Bloqueo_Ventas = False
            Art.Article.Motivo_Bloqueo_Ventas = ""

            Art.Article.Observaciones_Factur = ""

            '**** Datos para los entornos de Taxes ***
            'Importante: Si es servicio echarle un vistazo a su tipo entity_act_services para asignarle la categoria correcta, algo más adelante del codigo esta implementado
            'NIF_PROVEEDOR TEXT vacío
            'CLAVE_PR_AEAT TEXT 01
            'TIPO_PRODUCTO TEXT P
            'ENTITY_ACT_SERVICES TEXT A
            'CLAVE_EXONERACION TEXT E5

            If DrFats.CampoDecimal(27) = 2 OrElse DrFats.CampoDecimal(27) = 3 Then
                Art.Article.Es_Articulo_Vendible_TPV = True
            Else
                Art.Article.Es_Articulo_Vendible_TPV = False
            End If
            'true siempre, "ARTÍCULO RESTRINGIDO EMPRESA" se pone siempre a SI
            Art.Article.Es_Articulo_Vendible_Gestion = True

            'Apartado 4 de art.1 de la ley 20/2025, de sostenibilidad energética añade un nuevo concepto: punto verde.
            Art.Article.PuntoVerde_Por_Importe_Porcentaje = 0
            Art.Article.PuntoVerde_Importe = 0
            Art.Article.PuntoVerde_Porcentaje = 0
            Art.Article.PuntoVerde_IncluirEnElPrecio = False

            'Articulos web
            Art.Article.Articulo_Web = False
            Art.Article.ArticuloDestacable_Web = False
            Art.Article.Producto_Outlet = False
            Art.Article.KeyWords = ""

            'cuentas PGC
            Art.Article.Cuenta_PGC_Compras = ""
            Art.Article.Cuenta_PGC_Ventas = ""
            Art.Article.NO_VenderComoInvitacion = False

            Art.Article.CodigoAsocTratamiento = 0
            Art.Article.CodigoAsocBono = 0

            ' Product/service classification repeats the first pass, using the department read
            ' from the source.
            If AppConfiguration.ClasificarProductoServicio() Then
                If nAbono.Contains(Art.Article.Cod_Depto_Venta) Then
                    Art.Article.Producto_Servicio = 1
                Else
                    Art.Article.Producto_Servicio = 2
                End If
            Else
                Art.Article.Producto_Servicio = 1
            End If

            Art.Article.RegimenIvaForzado = -1

            ' Reset for each article, as in the first pass.
            Dim ColumnasSustituidas As New List(Of String)
            ' Same retry rules as the first pass, except that the escandallo columns have their
            ' own cases and there are no cases for Proveedor_Por_Defecto, Cod_Depto_Venta or
            ' Articulo_TyC, which here fall to Case Else.
            Do While Not Art.Grabar(False, True, True, True)
                Dim DaC As DataColumn() = Art.Article.GetColumnsInError()
                If DaC.Length > 0 Then
                    For Each dc As DataColumn In DaC
                        ' A column still rejected after its correction is handled as one without a known
                        ' correction.
                        Dim ColumnaError As String = If(ColumnasSustituidas.Contains(dc.ColumnName), "", dc.ColumnName)
                        ColumnasSustituidas.Add(dc.ColumnName)
                        Select Case ColumnaError
                            Case "Cod_IVA_Compra"
                                WriteLog("Código de Iva Compra " & DrFats.CampoCodigo(19) & " inexistente. Se configurará código 99", 1)
                                ' VAT, display, family, subfamily and season corrections are the
                                ' same as in the first pass.
                                Art.Article.Cod_IVA_Compra = 99
                                Continue For
                            Case "Codigo_IVA_Venta"
                                WriteLog("Código de Iva Venta  " & DrFats.CampoCodigo(67) & " inexistente. Se configurará código 99", 1)
                                Art.Article.Codigo_IVA_Venta = 99
                                Continue For
                            Case "Codigo_Maxipantalla_Asoc_Combinado"
                                WriteLog("Código de Maxipantalla  " & DrFats.CampoCodigo(132) & " inexistente, se configurará codigo 0", 1)
                                Art.Article.Codigo_Maxipantalla_Asoc_Combinado = 0
                                Continue For
                            ' The Es_Escandallado correction compares the totals with FilasEsc:
                            ' Uds_Escandalladas 5 with no kept lines becomes 0 and the article
                            ' becomes a plain one (flag off, type 1, no auto-escandallo);
                            ' Uds_Escandalladas 0 with 3 kept lines becomes 1 and the article
                            ' stays composite. Both cases log and retry.
                            Case "Es_Escandallado"
                                'Algunos artículos quedaron con escandallo pero con el campo de autoescandallo deshabilitado: se corrigen aquí
                                If Art.Article.Uds_Escandalladas > 0 AndAlso FilasEsc = 0 Then
                                    Art.Article.Uds_Escandalladas = 0
                                End If

                                ' When Uds_Escandalladas is above 0 and lines exist, nothing is
                                ' changed and no Continue For is reached; the For moves on, Grabar
                                ' is retried, and a second Es_Escandallado failure then skips the
                                ' article.
                                If Art.Article.Uds_Escandalladas = 0 Then
                                    If FilasEsc = 0 Then
                                        Art.Article.Es_Escandallado = False
                                        Art.Article.Tipo_Escandallo = 1
                                        Art.Article.Es_Autoescandallado = False
                                    Else
                                        Art.Article.Uds_Escandalladas = 1
                                    End If
                                    WriteLog("Revisar escandallo del artículo " & DrFats.CampoCodigo(1), 1)
                                    Continue For
                                End If
                            ' Uds_Escandalladas gets no direct correction and one retry is
                            ' allowed; it is changed only through the Es_Escandallado case.
                            Case "Uds_Escandalladas"
                                Continue For
                            Case "CodFamilia"
                                WriteLog("Código de Familia  " & DrFats.CampoCodigo(3) & " inexistente. Se configurará código 99", 1)
                                Art.Article.CodFamilia = 99
                                Continue For
                            Case "CodSubfamilia"
                                WriteLog("Código de SubFamilia  " & DrFats.CampoCodigo(4) & " inexistente. Se configurará código 99", 1)
                                Art.Article.CodSubfamilia = 99
                                Continue For
                            Case "Temporada"
                                WriteLog("Temporada  " & DrFats.CampoString(39, 4) & " inexistente. Se configurará código 99", 1)
                                Art.Article.Temporada = "99"
                                Continue For
                            ' As in the first pass, any other column, or a second failure of one
                            ' already corrected, logs at both levels and skips this article.
                            Case Else
                                Dim m As String
                                m = String.Format("Tabla {0} código {1} no generado. Error en columna {2}: {3}", New Object() {dc.Table.TableName, DrFats.CampoCodigo(1), dc.ColumnName, Art.CadenaExcepcion})
                                WriteLog(m, 2)
                                WriteLog(m, 1)
                                Exit Do
                        End Select
                    Next
                Else 'Si Daca no tiene errores es que es error grave de programación o que el error procede al nivel de datos.
                    ' A failure without column errors ends the import here too, returning
                    ' Art.CadenaExcepcion.
                    Return Art.CadenaExcepcion
                End If
            Loop

        Next DrGral

        ' Written once after both passes, whatever the UsaPerfilComentarios setting was.
        WriteLog("Se ha asignado un Perfil de Comentarios genérico a todos los artículos", 1)

        ' An empty string tells the caller the import finished; articles skipped in the retry
        ' loops are reported only in the log.
        Return ""

    End Function


End Class
