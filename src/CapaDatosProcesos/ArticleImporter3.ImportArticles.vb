Imports CapaDatos
Imports CapaUtil

Partial Public Class ArticleImporter3

#Region " Metodos Publicos "

    ''' <summary>
    ''' Importa los artículos
    ''' </summary>
    Public Function ImportArticles(ByVal insertarArticulos As Boolean, ByVal GeneraTarifaInsertada As Boolean, ByVal Pvp2ComoInsertada As Boolean, ByVal Pvp3ComoInsertada As Boolean, ByVal Pvp4ComoInsertada As Boolean, ByVal Pvp5ComoInsertada As Boolean,
                                   ByVal PreciosConIVA_1 As Boolean, ByVal PreciosConIVA_2 As Boolean, ByVal PreciosConIVA_3 As Boolean, ByVal PreciosConIVA_4 As Boolean, ByVal PreciosConIVA_5 As Boolean) As String
      ' Imports articles in two passes over the source article table: first those whose C8 is not
      ' 'S', then those whose C8 is 'S', which also get recipe lines from Dt_Esca.
      ' GeneraTarifaInsertada and Pvp2ComoInsertada to Pvp5ComoInsertada choose which of the five
      ' price lists are created. PreciosConIVA_1 to PreciosConIVA_5 choose whether each PVP is
      ' stored as the price with VAT or without VAT. These flags only act in the management
      ' edition. The method returns an empty string when both passes finish, and a message
      ' otherwise.
      Dim Dr As DataRow
      ' FilaAux is only the loop variable for the four loops that fill the added Codigo column.
      ' The article passes use Dr and their own row variables instead.
      Dim FilaAux As DataRow

      ' Each of these tables is replaced by the result of LoadFatsTable before it is read. Dt_Arti
      ' supplies one row per article. Dt_Esca supplies the recipe rows, Dt_Oft5 the agreed prices
      ' and Dt_Sort the alternative codes, and each of these three is matched to an article by
      ' code.
      Dim Dt_Arti As New DataTable
      Dim Dt_Esca As New DataTable
      Dim Dt_Oft2 As New DataTable
      Dim Dt_Oft5 As New DataTable
      Dim Dt_Sort As New DataTable
      ' Origen wraps the current Dt_Arti row and is rebound with Enlazar at the start of each
      ' article in both passes. Every CampoX read on it therefore returns data from the row bound
      ' most recently, and once the loop moves on it reads the next article's values.
      Dim Origen As New DatarowFATS
      ' OrigenAux is only used while the Codigo columns are filled, before either article pass
      ' starts.
      Dim OrigenAux As New DatarowFATS
      ' Datarow_Escand, Datarow_PrecPact and Datarow_Alter each wrap one row of a child table at a
      ' time. Their CampoX positions refer to that child table's columns, not to the article
      ' columns read through Origen.
      Dim Datarow_Escand As New DatarowFATS
      Dim Datarow_PrecPact As New DatarowFATS
      Dim Datarow_Alter As New DatarowFATS
      ' One instance is reused for every article in both passes, and Nuevo is called on it with
      ' each source code before any field is filled. All constructor flags are literal except the
      ' sixth, which follows the management edition.
      Dim MiArticulo As New ArticuloMantenimiento(True, True, True, True, True, AppConfiguration.IsManagementEdition(), False, False, False, False, False)

      ' The callback is copied to a local before the null check and read again for every article.
      ' If it is cleared or replaced during the import, the new value is used without failing.
      Dim Notificador As ProgressHandler = _progressCallback
      ' The first progress message goes out before any table is loaded. The caller therefore sees
      ' progress even when a load fails and the method returns early.
      If Notificador IsNot Nothing Then
        Notificador.Invoke(Traducs.Traducs.Traduc(11948))
      End If

      ' All five loads run one after another, and the Nothing checks come only after the last one.
      ' A missing article table is therefore reported only after the other four loads have also
      ' been attempted.
      Dt_Arti = LoadFatsTable(13, 1, 223)
      Dt_Esca = LoadFatsTable(17, 1, 8)
      Dt_Oft2 = LoadFatsTable(14, 1, 10)
      Dt_Oft5 = LoadFatsTable(15, 1, 9)
      Dt_Sort = LoadFatsTable(35, 1, 7)

      ' All five tables are loaded before anything is written. If any comes back as Nothing, the
      ' method returns the message for the first missing one in this order, and no article is
      ' imported.
      If Dt_Arti Is Nothing Then
        ' Each missing table returns its own translated message, so the caller can tell which load
        ' failed from the text alone.
        Return Traducs.Traducs.Traduc(11949)
      ElseIf Dt_Esca Is Nothing Then
        Return Traducs.Traducs.Traduc(11950)
      ElseIf Dt_Oft2 Is Nothing Then
        Return Traducs.Traducs.Traduc(11951)
      ElseIf Dt_Oft5 Is Nothing Then
        Return Traducs.Traducs.Traduc(11952)
      ElseIf Dt_Sort Is Nothing Then
        Return Traducs.Traducs.Traduc(11953)
      End If

      ' Each source table is matched to an article through this added Int64 column, so the Select
      ' filters compare numbers and not text. The code text is converted on assignment. For
      ' example, "000123" is stored here as 123 and matches the filter "Codigo=123".
      Dt_Esca.Columns.Add("Codigo", GetType(Int64))
      Dt_Oft2.Columns.Add("Codigo", GetType(Int64))
      Dt_Oft5.Columns.Add("Codigo", GetType(Int64))
      Dt_Sort.Columns.Add("Codigo", GetType(Int64))

      ' Select() with no filter returns an array of every row. One DatarowFATS wrapper is rebound
      ' to each row in turn.
      For Each FilaAux In Dt_Esca.Select()
        OrigenAux.Enlazar(FilaAux)
        ' The Int64 column converts the code text when it is assigned. Text that cannot be
        ' converted makes the assignment throw, and no Try surrounds these loops. One bad code
        ' therefore stops the whole import before any article is written.
        FilaAux("Codigo") = OrigenAux.CampoString(1, 13)
      Next

      For Each FilaAux In Dt_Oft2.Select()
        OrigenAux.Enlazar(FilaAux)
        ' Same fill as for Dt_Esca, one wrapper rebound to each Dt_Oft2 row in turn.
        FilaAux("Codigo") = OrigenAux.CampoString(1, 13)
      Next

      For Each FilaAux In Dt_Oft5.Select()
        OrigenAux.Enlazar(FilaAux)
        ' Dt_Oft5 rows are later selected through this column to build the agreed price lines of
        ' each article.
        FilaAux("Codigo") = OrigenAux.CampoString(1, 13)
      Next

      For Each FilaAux In Dt_Sort.Select()
        OrigenAux.Enlazar(FilaAux)
        ' Dt_Sort rows are later selected through this column to build the alternative code lines
        ' of each article.
        FilaAux("Codigo") = OrigenAux.CampoString(1, 13)
      Next


      ' Both stay at the Decimal default of 0 outside the management edition. In that case every
      ' imported article gets brand 0 and article type 0.
      Dim Marca As Decimal
      Dim TipoArticulo As Decimal

      ' This prefix is joined to the bare file name of each article image. For example, a source
      ' path "D:\img\pan.jpg" is reduced to "pan.jpg" and stored as "@\Plus\pan.jpg".
      Dim RutaAuxWeb As String = "@\Plus\"

      'Famila marca plus y tipoArticulo plus
      If AppConfiguration.IsManagementEdition() Then

        ' The brand and the article type are each created once for the whole import, with code 1
        ' and a translated description. Both are created before any article row is read.
        Dim fam As New BrandNameLookup

        Dim tea As New ArticleTypeLookup
        fam.Nuevo(1)
        fam.Marca.Descripcion = Traducs.Traducs.Traduc(11954)
        ' Marca records whether brand code 1 was saved. When Grabar reports failure it stays 0,
        ' and every article is then given brand 0 instead of 1.
        If fam.Grabar(False, True, True, True) = False Then
          Marca = 0
        Else
          Marca = 1
        End If


        tea.Nuevo(1)
        tea.TipoArticulo.Descripcion = Traducs.Traducs.Traduc(11947)
        ' The article type follows the same rule, 1 when its save succeeds and 0 otherwise. This
        ' result does not depend on the brand result.
        If tea.Grabar(False, True, True, True) = False Then
          TipoArticulo = 0
        Else
          TipoArticulo = 1
        End If

      End If

      'Importar Artículos
      WriteLog("--- ARTÍCULOS ---", 1)
      ' Rows whose C8 is 'S' are left for the second pass, which also builds their recipe lines.
      ' By the time those recipe lines are saved, every other article has already gone through a
      ' save attempt. A row whose C8 is null matches neither filter.
      For Each Dr In Dt_Arti.Select("C8<>'S'")

        ' Binding comes first in each iteration, because every Origen read below depends on it.
        Origen.Enlazar(Dr)

        Notificador = _progressCallback
        If Notificador IsNot Nothing Then
          ' The progress text is the translated prefix followed by the article code and " ...".
          ' For code 123 it is the prefix, then "123 ...".
          Notificador.Invoke(Traducs.Traducs.Traduc(11955) & Origen.CampoCodigo(1) & " ...")
        End If

        'Cargamos los datos del artículo del dET_arti
        Dim NombreImagen As String

        ' Nuevo starts a fresh record in the shared MiArticulo with the source code.
        ' Article.Codigo is read later from this record to key the price list rows.
        MiArticulo.Nuevo(Origen.CampoCodigo(1))

        MiArticulo.Article.Descripcion = Origen.CampoString(2)
        ' An empty source description is replaced by a translated generic text. The second pass
        ' uses a fixed Spanish text instead.
        If MiArticulo.Article.Descripcion = "" Then MiArticulo.Article.Descripcion = Traducs.Traducs.Traduc(11956)
        ' Family and subfamily are copied as codes. If the save later rejects either one, the
        ' retry loop replaces it with 99 and logs the original source value.
        MiArticulo.Article.CodFamilia = Origen.CampoCodigo(3)
        MiArticulo.Article.CodSubfamilia = Origen.CampoCodigo(4)
        MiArticulo.Article.Es_Inventariable = Origen.CampoLogico(24)
        ' The purchase VAT code comes from column 19, and the sales VAT code from column 67
        ' further down. The retry loop can replace either with 99.
        MiArticulo.Article.Cod_IVA_Compra = Origen.CampoCodigo(19)
        ' Stock and cost figures are not carried over. Every article starts with zero units, zero
        ' amounts, and a PMC and UPC of 0.
        MiArticulo.Article.Uds_Iniciales = 0
        MiArticulo.Article.Importe_Inicial = 0
        MiArticulo.Article.Uds_Compra = 0
        MiArticulo.Article.Importe_Compra = 0
        MiArticulo.Article.PMC = 0
        MiArticulo.Article.UPC = 0
        ' The default supplier from column 135 is cleared to 0 by the retry loop when the save
        ' rejects it.
        MiArticulo.Article.Proveedor_Por_Defecto = Origen.CampoCodigo(135)
        MiArticulo.Article.Tipo_Envase_Unidad = Origen.CampoString(139)
        ' Column 35 is read here as units per box. It is read again near the save as the value
        ' tested for coefficients, so both uses take the same number.
        MiArticulo.Article.Uds_Por_Caja = Origen.CampoDecimal(35)
        MiArticulo.Article.Precio_Por_Caja = 0
        MiArticulo.Article.Emitir_Etiqueta = Origen.CampoLogico(37)
        MiArticulo.Article.Descrip_Etiqueta_1 = Origen.CampoString(123)
        MiArticulo.Article.Proporcion_Ud_Superior = Origen.CampoDecimal(140)
        MiArticulo.Article.Precio_Venta_Ud_Superior = Origen.CampoDecimal(141)
        ' Es_Escandallado is copied as read from column 8, and this pass adds no recipe lines to
        ' Lin(1) for the article.
        MiArticulo.Article.Es_Escandallado = Origen.CampoLogico(8)

        ' Articles in this pass always get recipe type 1. The second pass chooses between types 2
        ' and 3 from the recipe rows.
        MiArticulo.Article.Tipo_Escandallo = 1
        ' Uds_Escandalladas and both recipe totals are copied from columns 9, 10 and 11, not
        ' calculated.
        MiArticulo.Article.Uds_Escandalladas = Origen.CampoDecimal(9)
        MiArticulo.Article.Total_Escandallo_A_PMC = Origen.CampoDecimal(10)
        MiArticulo.Article.Total_Escandallo_A_UPC = Origen.CampoDecimal(11)

        MiArticulo.Article.Cambiar_PVP_Entrar_AlbaC = Origen.CampoLogico(142)
        ' Price increase percentages 1 to 5 come from consecutive columns 143 to 147. The rounding
        ' type and the rounding multiple follow in 148 and 149.
        MiArticulo.Article.Por_Increm_Precio_1 = Origen.CampoDecimal(143)
        MiArticulo.Article.Por_Increm_Precio_2 = Origen.CampoDecimal(144)
        MiArticulo.Article.Por_Increm_Precio_3 = Origen.CampoDecimal(145)
        MiArticulo.Article.Por_Increm_Precio_4 = Origen.CampoDecimal(146)
        MiArticulo.Article.Por_Increm_Precio_5 = Origen.CampoDecimal(147)
        MiArticulo.Article.Tipo_Redondeo = Origen.CampoDecimal(148)
        MiArticulo.Article.Multiplo_Redondeo = Origen.CampoDecimal(149)
        MiArticulo.Article.No_Dto_Compra_Calculo_Coste = Origen.CampoLogico(152)
        MiArticulo.Article.Cambiar_Precio_Si_Result_Mayor_Actual = Origen.CampoLogico(153)
        ' Es_Coeficientes starts False here. The check on column 35 just before the save may turn
        ' it to True.
        MiArticulo.Article.Es_Coeficientes = False
        ' The sales department from column 40 is what the One edition check further down reads.
        ' The retry loop may later replace it with 99.
        MiArticulo.Article.Cod_Depto_Venta = Origen.CampoCodigo(40)

        ' Only a non-empty name gets the RutaAuxWeb prefix. An article with no image therefore
        ' keeps an empty Ruta_Grafico rather than the bare prefix.
        Try
          'Controlamos que el nombre tenga extensión para que no de excepción si se está insertando un artículo sin fichero de imagen
          NombreImagen = My.Computer.FileSystem.GetName(Origen.CampoString(41))
          ' GetName keeps only the last part of the path. Any folder part of the source value is
          ' dropped, and only the file name is stored after the prefix.
          If NombreImagen <> "" Then
            NombreImagen = RutaAuxWeb & NombreImagen
          End If
        Catch ex As Exception
          ' Any exception raised while reading the name leaves the article with an empty image
          ' path instead of stopping the import.
          NombreImagen = ""
        End Try
        MiArticulo.Article.Ruta_Grafico = NombreImagen

        ' The abbreviated, ticket and display descriptions come from columns 42, 43 and 44. Column
        ' 42 also feeds Descripcion_Combinado further down.
        MiArticulo.Article.Descripcion_Abreviada = Origen.CampoString(42)
        MiArticulo.Article.Descripcion_Ticket = Origen.CampoString(43)
        MiArticulo.Article.Descripcion_Display = Origen.CampoString(44)
        MiArticulo.Article.Descripcion_Graf_Lin_1 = Origen.CampoString(45)
        MiArticulo.Article.Descripcion_Graf_Lin_2 = Origen.CampoString(46)
        ' Columns 137 and 138 must hold numeric text. CInt raises an exception on anything else,
        ' and nothing in this method catches it.
        MiArticulo.Article.Color_Fondo = CInt(Origen.CampoString(137))
        MiArticulo.Article.Color_Letra = CInt(Origen.CampoString(138))
        ' The sales VAT code from column 67 can be replaced with 99 by the retry loop, like the
        ' purchase code.
        MiArticulo.Article.Codigo_IVA_Venta = Origen.CampoCodigo(67)
        ' Every "0" character is removed from the text of the decimal, not only a zero value. A
        ' zero with no decimals becomes "", 2 stays "2", and 10 becomes "1".
        MiArticulo.Article.Impresora_Aux = Origen.CampoDecimal(130).ToString.Replace("0", "")
        MiArticulo.Article.Es_Vendible = Origen.CampoLogico(70)
        MiArticulo.Article.Es_Descripcion_Libre = Origen.CampoLogico(131)
        MiArticulo.Article.Es_Confirmacion_Precio = False
        MiArticulo.Article.Es_Peso = Origen.CampoLogico(69)
        MiArticulo.Article.Es_Comisionable = Origen.CampoLogico(71)
        MiArticulo.Article.Es_Articulo_Dos_Por_Uno = Origen.CampoLogico(80)
        MiArticulo.Article.Es_No_Imprimir_Ticket_Si_Cero = Origen.CampoLogico(150)
        MiArticulo.Article.Es_No_Avisar_Si_Precio_O_Uds_Cero = Origen.CampoLogico(38)
        MiArticulo.Article.Es_Avisar_Modific_Precio_Peso = Origen.CampoLogico(220)
        ' PVP1 to PVP5 come from columns 47 to 51. The price list rows read these article fields,
        ' so each list carries exactly the price the article got here.
        MiArticulo.Article.PVP1 = Origen.CampoDecimal(47)
        MiArticulo.Article.PVP2 = Origen.CampoDecimal(48)
        MiArticulo.Article.PVP3 = Origen.CampoDecimal(49)
        MiArticulo.Article.PVP4 = Origen.CampoDecimal(50)
        MiArticulo.Article.PVP5 = Origen.CampoDecimal(51)

        ' Discounts 1 to 5 come from columns 52 to 56. Each price list reads its discount again
        ' from the same source column rather than from these fields.
        MiArticulo.Article.Dto1 = Origen.CampoDecimal(52)
        MiArticulo.Article.Dto2 = Origen.CampoDecimal(53)
        MiArticulo.Article.Dto3 = Origen.CampoDecimal(54)
        MiArticulo.Article.Dto4 = Origen.CampoDecimal(55)
        MiArticulo.Article.Dto5 = Origen.CampoDecimal(56)
        MiArticulo.Article.AplicarDtosDelArticuloEn_Combinados = False
        MiArticulo.Article.AplicarDtosDelArticuloEn_Proporciones = False
        MiArticulo.Article.AplicarDtosDelArticuloEn_Tyc = False
        ' Commissions 1 to 5 come from columns 72 to 76 and are copied unchanged into every price
        ' list row built below.
        MiArticulo.Article.Por_Comision1 = Origen.CampoDecimal(72)
        MiArticulo.Article.Por_Comision2 = Origen.CampoDecimal(73)
        MiArticulo.Article.Por_Comision3 = Origen.CampoDecimal(74)
        MiArticulo.Article.Por_Comision4 = Origen.CampoDecimal(75)
        MiArticulo.Article.Por_Comision5 = Origen.CampoDecimal(76)
        ' Proportion 1 only gets a description, from column 202. The activation flags, units to
        ' deduct and prices below start at proportion 2.
        MiArticulo.Article.Descripcion_Proporcion_1 = Origen.CampoString(202)
        ' The source keeps each proportion from 2 to 9 in a block of eight columns: flag,
        ' description, PVP1 to PVP5, then units to deduct. The blocks start at 82, 90, 154, 162,
        ' 170, 178, 186 and 194. For example, proportion 4 takes flag 154, description 155, prices
        ' 156 to 160 and units 161.
        MiArticulo.Article.Es_Activar_Proporcion_2 = Origen.CampoLogico(82)
        MiArticulo.Article.Es_Activar_Proporcion_3 = Origen.CampoLogico(90)
        MiArticulo.Article.Es_Activar_Proporcion_4 = Origen.CampoLogico(154)
        MiArticulo.Article.Es_Activar_Proporcion_5 = Origen.CampoLogico(162)
        MiArticulo.Article.Es_Activar_Proporcion_6 = Origen.CampoLogico(170)
        MiArticulo.Article.Es_Activar_Proporcion_7 = Origen.CampoLogico(178)
        MiArticulo.Article.Es_Activar_Proporcion_8 = Origen.CampoLogico(186)
        MiArticulo.Article.Es_Activar_Proporcion_9 = Origen.CampoLogico(194)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_2 = Origen.CampoDecimal(89)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_3 = Origen.CampoDecimal(97)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_4 = Origen.CampoDecimal(161)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_5 = Origen.CampoDecimal(169)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_6 = Origen.CampoDecimal(177)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_7 = Origen.CampoDecimal(185)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_8 = Origen.CampoDecimal(193)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_9 = Origen.CampoDecimal(201)
        MiArticulo.Article.Descripcion_Proporcion_2 = Origen.CampoString(83)
        MiArticulo.Article.Descripcion_Proporcion_3 = Origen.CampoString(91)
        MiArticulo.Article.Descripcion_Proporcion_4 = Origen.CampoString(155)
        MiArticulo.Article.Descripcion_Proporcion_5 = Origen.CampoString(163)
        MiArticulo.Article.Descripcion_Proporcion_6 = Origen.CampoString(171)
        MiArticulo.Article.Descripcion_Proporcion_7 = Origen.CampoString(179)
        MiArticulo.Article.Descripcion_Proporcion_8 = Origen.CampoString(187)
        MiArticulo.Article.Descripcion_Proporcion_9 = Origen.CampoString(195)
        MiArticulo.Article.PVP1_Proporcion_2 = Origen.CampoDecimal(84)
        MiArticulo.Article.PVP1_Proporcion_3 = Origen.CampoDecimal(92)
        MiArticulo.Article.PVP1_Proporcion_4 = Origen.CampoDecimal(156)
        MiArticulo.Article.PVP1_Proporcion_5 = Origen.CampoDecimal(164)
        MiArticulo.Article.PVP1_Proporcion_6 = Origen.CampoDecimal(172)
        MiArticulo.Article.PVP1_Proporcion_7 = Origen.CampoDecimal(180)
        MiArticulo.Article.PVP1_Proporcion_8 = Origen.CampoDecimal(188)
        MiArticulo.Article.PVP1_Proporcion_9 = Origen.CampoDecimal(196)
        MiArticulo.Article.PVP2_Proporcion_2 = Origen.CampoDecimal(85)
        MiArticulo.Article.PVP2_Proporcion_3 = Origen.CampoDecimal(93)
        MiArticulo.Article.PVP2_Proporcion_4 = Origen.CampoDecimal(157)
        MiArticulo.Article.PVP2_Proporcion_5 = Origen.CampoDecimal(165)
        MiArticulo.Article.PVP2_Proporcion_6 = Origen.CampoDecimal(173)
        MiArticulo.Article.PVP2_Proporcion_7 = Origen.CampoDecimal(181)
        MiArticulo.Article.PVP2_Proporcion_8 = Origen.CampoDecimal(189)
        MiArticulo.Article.PVP2_Proporcion_9 = Origen.CampoDecimal(197)
        MiArticulo.Article.PVP3_Proporcion_2 = Origen.CampoDecimal(86)
        MiArticulo.Article.PVP3_Proporcion_3 = Origen.CampoDecimal(94)
        MiArticulo.Article.PVP3_Proporcion_4 = Origen.CampoDecimal(158)
        MiArticulo.Article.PVP3_Proporcion_5 = Origen.CampoDecimal(166)
        MiArticulo.Article.PVP3_Proporcion_6 = Origen.CampoDecimal(174)
        MiArticulo.Article.PVP3_Proporcion_7 = Origen.CampoDecimal(182)
        MiArticulo.Article.PVP3_Proporcion_8 = Origen.CampoDecimal(190)
        MiArticulo.Article.PVP3_Proporcion_9 = Origen.CampoDecimal(198)
        MiArticulo.Article.PVP4_Proporcion_2 = Origen.CampoDecimal(87)
        MiArticulo.Article.PVP4_Proporcion_3 = Origen.CampoDecimal(95)
        MiArticulo.Article.PVP4_Proporcion_4 = Origen.CampoDecimal(159)
        MiArticulo.Article.PVP4_Proporcion_5 = Origen.CampoDecimal(167)
        MiArticulo.Article.PVP4_Proporcion_6 = Origen.CampoDecimal(175)
        MiArticulo.Article.PVP4_Proporcion_7 = Origen.CampoDecimal(183)
        MiArticulo.Article.PVP4_Proporcion_8 = Origen.CampoDecimal(191)
        MiArticulo.Article.PVP4_Proporcion_9 = Origen.CampoDecimal(199)
        MiArticulo.Article.PVP5_Proporcion_2 = Origen.CampoDecimal(88)
        MiArticulo.Article.PVP5_Proporcion_3 = Origen.CampoDecimal(96)
        MiArticulo.Article.PVP5_Proporcion_4 = Origen.CampoDecimal(160)
        MiArticulo.Article.PVP5_Proporcion_5 = Origen.CampoDecimal(168)
        MiArticulo.Article.PVP5_Proporcion_6 = Origen.CampoDecimal(176)
        MiArticulo.Article.PVP5_Proporcion_7 = Origen.CampoDecimal(184)
        MiArticulo.Article.PVP5_Proporcion_8 = Origen.CampoDecimal(192)
        MiArticulo.Article.PVP5_Proporcion_9 = Origen.CampoDecimal(200)
        ' Every article gets comment profile 1, no allergy flag and empty extended and additional
        ' descriptions, whatever the source holds.
        MiArticulo.Article.Codigo_Perfil_Comentario = 1
        MiArticulo.Article.PerfilComentarios_Jalsavelnda = 0
        MiArticulo.Article.Articulo_Con_Alergias = False
        MiArticulo.Article.Descripcion_Ampliada = ""
        MiArticulo.Article.Descripcion_Adicional = ""
        MiArticulo.Article.PerfilComentarios_SyleNex = 0
        MiArticulo.Article.RutaGrafico_SyleNex = ""
        MiArticulo.Article.Es_Combinable = Origen.CampoLogico(68)
        ' Base prices for combinations come from columns 57 to 61, and the auxiliary prices from
        ' 62 to 66.
        MiArticulo.Article.Precio_Base_Combinado_1 = Origen.CampoDecimal(57)
        MiArticulo.Article.Precio_Base_Combinado_2 = Origen.CampoDecimal(58)
        MiArticulo.Article.Precio_Base_Combinado_3 = Origen.CampoDecimal(59)
        MiArticulo.Article.Precio_Base_Combinado_4 = Origen.CampoDecimal(60)
        MiArticulo.Article.Precio_Base_Combinado_5 = Origen.CampoDecimal(61)
        MiArticulo.Article.Precio_Aux_Combinado_1 = Origen.CampoDecimal(62)
        MiArticulo.Article.Precio_Aux_Combinado_2 = Origen.CampoDecimal(63)
        MiArticulo.Article.Precio_Aux_Combinado_3 = Origen.CampoDecimal(64)
        MiArticulo.Article.Precio_Aux_Combinado_4 = Origen.CampoDecimal(65)
        MiArticulo.Article.Precio_Aux_Combinado_5 = Origen.CampoDecimal(66)
        MiArticulo.Article.Es_Activar_Siempre_Combinado = Origen.CampoLogico(151)
        MiArticulo.Article.Obligatoriedad_Combinado = Origen.CampoDecimal(136)

        ' Source values 0, 1 and 3 become association type 1, value 2 stays 2, and value 4 becomes
        ' 3. Any other value leaves the field as it was before this Select.
        Select Case Origen.CampoDecimal(121)
          ' The Decimal read is compared with whole numbers, so a value such as 2.5 matches no
          ' Case.
          Case 0
            MiArticulo.Article.Tipo_Asociacion_Combinado = 1
          Case 1
            MiArticulo.Article.Tipo_Asociacion_Combinado = 1
          Case 2
            MiArticulo.Article.Tipo_Asociacion_Combinado = 2
          Case 3
            MiArticulo.Article.Tipo_Asociacion_Combinado = 1
          Case 4
            MiArticulo.Article.Tipo_Asociacion_Combinado = 3
        End Select

        ' The department association for combinations comes from column 120. The screen
        ' association from column 132 is set further down.
        MiArticulo.Article.Codigo_Depto_Asoc_Combinado = Origen.CampoCodigo(120)
        ' The points settings come from columns 124, 125, 218, 219, 126 and 127, with the gift
        ' flag and its required points in the last two.
        MiArticulo.Article.Es_Articulo_Con_Puntos = Origen.CampoLogico(124)
        MiArticulo.Article.Puntos_Extra = Origen.CampoDecimal(125)
        MiArticulo.Article.Puntos_Por_Cada_X_Importe = Origen.CampoDecimal(218)
        MiArticulo.Article.Puntos_Regalar_Y_Puntos = Origen.CampoDecimal(219)
        MiArticulo.Article.Es_Articulo_Regalo = Origen.CampoLogico(126)
        MiArticulo.Article.Puntos_Necesarios_Articulo_Regalo = Origen.CampoDecimal(127)
        MiArticulo.Article.Es_Modificado_Etiquetas = Origen.CampoLogico(81)


        ' The five price and discount label flags are always cleared. The general label flag on
        ' the line above comes from column 81.
        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_1 = False
        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_2 = False
        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_3 = False
        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_4 = False
        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_5 = False

        MiArticulo.Article.ActivarComentAuto = Origen.CampoLogico(223)
        MiArticulo.Article.Precio_Modificable = Origen.CampoLogico(134)

        ' These are fixed values: Articulo_Inactivo is False, both accounting account fields are
        ' empty, and NO_VenderComoInvitacion is False.
        MiArticulo.Article.Articulo_Inactivo = False
        MiArticulo.Article.Cuenta_PGC_Compras = ""
        MiArticulo.Article.Cuenta_PGC_Ventas = ""
        MiArticulo.Article.NO_VenderComoInvitacion = False

        ' FechaUltimaModificacion gets the minimum date from zSQL, not the time of the
        ' import.
        MiArticulo.Article.FechaUltimaModificacion = zSQL.FechaMinima()


        'Precios pactados
        Dim Row_PrecPact As DsArticulos.Articulos_PreciosPactadosRow
        ' FilaPrecPact holds one Dt_Oft5 row at a time. Contador is reused for the agreed prices,
        ' the alternative codes and the price lists, and it is set back to 0 before each later
        ' use.
        Dim FilaPrecPact As DataRow
        Dim Contador As Integer = 0

        ' Agreed prices come from Dt_Oft5, matched on the added Codigo column. Numero is always 1,
        ' and Linea restarts at 1 for each article.
        For Each FilaPrecPact In Dt_Oft5.Select("Codigo=" & Origen.CampoCodigo(1))
          ' Datarow_PrecPact is rebound to each matching Dt_Oft5 row. Its CampoX reads refer to
          ' the agreed price row, while Origen still points at the article.
          Datarow_PrecPact.Enlazar(FilaPrecPact)

          Contador = Contador + 1

          ' NewRow gives a row with the schema of Lin(4) that is not yet in the table. It only
          ' joins the table when it is added further down.
          Row_PrecPact = CType(MiArticulo.Lin(4).NewRow, DsArticulos.Articulos_PreciosPactadosRow)
          Row_PrecPact.Codigo = Origen.CampoCodigo(1)
          Row_PrecPact.Numero = 1
          Row_PrecPact.Linea = Contador
          ' Supplier, price, discount, free units and their interval come from columns 2, 4, 5, 6
          ' and 7 of the agreed price row.
          Row_PrecPact.Codigo_Proveedor = Datarow_PrecPact.CampoCodigo(2)
          Row_PrecPact.Precio = Datarow_PrecPact.CampoDecimal(4)
          Row_PrecPact.Dto = Datarow_PrecPact.CampoDecimal(5)
          Row_PrecPact.Uds_Regaladas = Datarow_PrecPact.CampoDecimal(6)
          Row_PrecPact.Intervalo_Uds_Regaladas = Datarow_PrecPact.CampoDecimal(7)
          Row_PrecPact.Fecha_Inicial = Datarow_PrecPact.CampoFecha(8)
          Row_PrecPact.Fecha_Final = Datarow_PrecPact.CampoFecha(9, zSQL.FechaMaxima)

          ' A rejected row is logged and left out, and the article is still saved without it.
          ' Contador has already been advanced by then, so the next accepted row leaves a gap in
          ' Linea, for example 1 then 3.
          If Row_PrecPact.HasErrors Then
            ' The log line names only the article, not which of its agreed price rows was
            ' rejected.
            WriteLog("Revisar Líneas de Precios pactados del artículo " & Origen.CampoCodigo(1), 1)
          Else
            ' Only rows added to Lin(4) belong to the article when Grabar is called at the end of
            ' this iteration.
            MiArticulo.Lin(4).Rows.Add(Row_PrecPact)
          End If

        Next

        'Codigos Alternativos
        Dim Row_Aler As DsArticulos.Articulos_AlternativosRow
        Dim FilaAlter As DataRow

        ' Contador now counts alternative codes for this article, starting again from 1.
        Contador = 0

        ' Alternative codes come from Dt_Sort, matched the same way, and Linea restarts at 1 for
        ' each article.
        For Each FilaAlter In Dt_Sort.Select("Codigo=" & Origen.CampoCodigo(1))
          Datarow_Alter.Enlazar(FilaAlter)

          Contador = Contador + 1

          ' Each alternative code row is keyed by the article code from Origen, with Linea taken
          ' from Contador. Unlike the agreed prices, no Numero is set.
          Row_Aler = CType(MiArticulo.Lin(5).NewRow, DsArticulos.Articulos_AlternativosRow)
          Row_Aler.Codigo = Origen.CampoCodigo(1)

          Row_Aler.Linea = Contador

          ' Column 2 of the Dt_Sort row holds the alternative code text.
          Dim v As String = Datarow_Alter.CampoString(2)

          ' When zRutinas.IsNumericoPuro accepts the value, leading zeros are dropped, so "000845"
          ' is stored as "845". Other values, such as "A0012", are stored unchanged.
          If zRutinas.IsNumericoPuro(v) Then
            ' If zRutinas.IsNumericoPuro accepts a value made only of zeros, such as "000", the
            ' trim leaves Codigo_Alternativo empty.
            v = v.TrimStart("0"c)
            Row_Aler.Codigo_Alternativo = v
          Else
            Row_Aler.Codigo_Alternativo = v

          End If


          ' Supplier and units come from columns 3 and 6 of the alternative code row.
          Row_Aler.Codigo_Proveedor = Datarow_Alter.CampoCodigo(3)
          Row_Aler.Unidades = Datarow_Alter.CampoDecimal(6)
          ' A true flag in source column 7 gives type 1. Anything else gives type 3.
          If Datarow_Alter.CampoLogico(7) Then
            Row_Aler.Tipo = 1
          Else
            Row_Aler.Tipo = 3
          End If

          ' A rejected row is logged and left out. Contador has already moved on, so Linea can
          ' skip a number here, just as with the agreed prices.
          If Row_Aler.HasErrors Then
            WriteLog("Revisar Líneas de Códigos Alternativos del artículo " & Origen.CampoCodigo(1), 1)
          Else
            MiArticulo.Lin(5).Rows.Add(Row_Aler)
          End If

        Next

        'En caso de que sea Gestión se crean tarifas
        Dim drTarifas As DsArticulos.Articulos_TarifasFacturRow

        ' Price lists are only created in the management edition. Contador numbers only the lists
        ' that are enabled, in order 1 to 5. For example, with only the PVP2 and PVP4 flags on,
        ' list 2 gets Linea 1 and list 4 gets Linea 2.
        If AppConfiguration.IsManagementEdition() Then
          ' Contador is reset so that the first enabled list gets Linea 1, whichever list that is.
          Contador = 0

          ' List 1 depends on GeneraTarifaInsertada. Lists 2 to 5 depend on Pvp2ComoInsertada to
          ' Pvp5ComoInsertada, each checked on its own.
          If GeneraTarifaInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            ' The list row is keyed by MiArticulo.Article.Codigo, the code given to Nuevo, and not
            ' by a fresh read of Origen.
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 1
            drTarifas.Linea = Contador

            ' One of the two price columns carries the PVP and the other is 0. Example: PVP1 12.10
            ' with PreciosConIVA_1 on gives Precio_Con_IVA 12.10 and Precio_Sin_IVA 0.
            If PreciosConIVA_1 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP1
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP1
            End If

            ' The list discount is read again from source column 52, the same value given to Dto1
            ' on the article. Each list n takes article discount n, Dto2 is always 0, and all five
            ' commissions are copied to every list.
            drTarifas.Dto1 = Origen.CampoDecimal(52)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            ' A rejected list is logged with its list number and left out. Its Linea has already
            ' been taken, so the next enabled list leaves a gap.
            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 1 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If

          ' List 2 follows the same steps as list 1, using PVP2, PreciosConIVA_2 and discount
          ' column 53.
          If Pvp2ComoInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 2
            drTarifas.Linea = Contador

            ' Example: PVP2 8.50 with PreciosConIVA_2 off gives Precio_Con_IVA 0 and
            ' Precio_Sin_IVA 8.50.
            If PreciosConIVA_2 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP2
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP2
            End If

            ' Column 53 is the same source value that went to Dto2 on the article.
            drTarifas.Dto1 = Origen.CampoDecimal(53)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 2 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If


          ' List 3 uses PVP3, PreciosConIVA_3 and discount column 54, the column that also fed
          ' Dto3.
          If Pvp3ComoInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 3
            drTarifas.Linea = Contador

            If PreciosConIVA_3 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP3
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP3
            End If

            drTarifas.Dto1 = Origen.CampoDecimal(54)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 3 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If

          ' List 4 uses PVP4, PreciosConIVA_4 and discount column 55, the column that also fed
          ' Dto4.
          If Pvp4ComoInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 4
            drTarifas.Linea = Contador

            If PreciosConIVA_4 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP4
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP4
            End If

            drTarifas.Dto1 = Origen.CampoDecimal(55)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 4 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If

          ' List 5 uses PVP5, PreciosConIVA_5 and discount column 56, the column that also fed
          ' Dto5.
          If Pvp5ComoInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 5
            drTarifas.Linea = Contador

            If PreciosConIVA_5 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP5
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP5
            End If

            drTarifas.Dto1 = Origen.CampoDecimal(56)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 5 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If
        End If

        ' Most fields from here to the TPV check take fixed values. Only Descripcion_Cocina,
        ' Descripcion_Combinado and Codigo_Maxipantalla_Asoc_Combinado are read from the source,
        ' and brand and type come from Marca and TipoArticulo.
        MiArticulo.Article.Descrip_Etiqueta_2 = ""
        MiArticulo.Article.Descrip_Etiqueta_3 = ""
        ' Es_Autoescandallado is False for every article in this pass.
        MiArticulo.Article.Es_Autoescandallado = False
        ' The kitchen description takes source column 2 directly, so it stays empty when the
        ' source description is empty, even though Descripcion got the generic text.
        MiArticulo.Article.Descripcion_Cocina = Origen.CampoString(2)
        MiArticulo.Article.Descripcion_Graf_Lin_3 = ""
        MiArticulo.Article.Libre1 = False
        MiArticulo.Article.Libre2 = False
        MiArticulo.Article.Libre3 = False
        ' The PLU to deduct is 0 for proportions 2 to 9, even when the source activates that
        ' proportion.
        MiArticulo.Article.PLU_Descontar_Proporcion_2 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_3 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_4 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_5 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_6 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_7 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_8 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_9 = 0
        ' No manual cost is used in sales, and the manual cost is 0.
        MiArticulo.Article.Activar_Coste_Manual_En_Ventas = False
        MiArticulo.Article.Coste_Manual = 0
        ' Both offer dates are the minimum date and Tipo_Oferta_Activa is 0. All offer amounts,
        ' units and texts below are cleared as well.
        MiArticulo.Article.Fecha_Inicial_Oferta = zSQL.FechaMinima()
        MiArticulo.Article.Fecha_Final_Oferta = zSQL.FechaMinima()
        MiArticulo.Article.Tipo_Oferta_Activa = 0
        MiArticulo.Article.Oferta1_Precio = 0
        MiArticulo.Article.Oferta1_Dto = 0
        MiArticulo.Article.Oferta2_Cada_x_Uds = 0
        MiArticulo.Article.Oferta2_TipoPrecio_Primeras = 0
        MiArticulo.Article.Oferta2_x_Uds_Regalo = 0
        MiArticulo.Article.Oferta2_Plu_Regalo = 0
        MiArticulo.Article.Oferta2_Dep_Regalo = 0
        MiArticulo.Article.Oferta2_Descrip_Regalo = ""
        MiArticulo.Article.Oferta3_Primeras_x_Uds = 0
        MiArticulo.Article.Oferta3_TipoPrecio_Primeras = 0
        MiArticulo.Article.Oferta3_Precio_Primeras = 0
        MiArticulo.Article.Oferta3_Siguientes_x_Uds = 0
        MiArticulo.Article.Oferta3_Precio_Siguientes = 0
        MiArticulo.Article.Oferta4_Cada_x_Uds = 0
        MiArticulo.Article.Oferta4_Precio = 0
        MiArticulo.Article.Oferta5_Desde_x_Uds_1 = 0
        MiArticulo.Article.Oferta5_Hasta_x_Uds_1 = 0
        MiArticulo.Article.Oferta5_Precio_1 = 0
        MiArticulo.Article.Oferta5_Descuento_1 = 0
        MiArticulo.Article.Oferta5_Desde_x_Uds_2 = 0
        MiArticulo.Article.Oferta5_Hasta_x_Uds_2 = 0
        MiArticulo.Article.Oferta5_Precio_2 = 0
        MiArticulo.Article.Oferta5_Descuento_2 = 0
        MiArticulo.Article.Oferta5_Desde_x_Uds_3 = 0
        MiArticulo.Article.Oferta5_Hasta_x_Uds_3 = 0
        MiArticulo.Article.Oferta5_Precio_3 = 0
        MiArticulo.Article.Oferta5_Descuento_3 = 0
        MiArticulo.Article.Oferta5_Desde_x_Uds_4 = 0
        MiArticulo.Article.Oferta5_Hasta_x_Uds_4 = 0
        MiArticulo.Article.Oferta5_Precio_4 = 0
        MiArticulo.Article.Oferta5_Descuento_4 = 0
        MiArticulo.Article.Prefijo_Texto_Oferta = ""
        ' Descripcion_Combinado takes column 42, the same text as Descripcion_Abreviada.
        MiArticulo.Article.Descripcion_Combinado = Origen.CampoString(42)
        MiArticulo.Article.Es_PlatoDeMenu = False
        MiArticulo.Article.CodigoAsocMenu = 0
        MiArticulo.Article.CodigoAsocPack = 0
        MiArticulo.Article.CodigoAsocFastFood = 0
        MiArticulo.Article.CodigoAsocSugerencias = 0
        MiArticulo.Article.Descripcion_Combinado = Origen.CampoString(42)
        MiArticulo.Article.UltimaFechaUPC = zSQL.FechaMinima()
        ' The screen code from column 132 is the one the retry loop may reset to 0.
        MiArticulo.Article.Codigo_Maxipantalla_Asoc_Combinado = Origen.CampoCodigo(132)
        ' All SDO fields are cleared, including their offer text.
        MiArticulo.Article.SDO_Por_Cada_Unidad = 0
        MiArticulo.Article.SDO_Aplicar_x_Unidades = 0
        MiArticulo.Article.SDO_Tipo_Aplicar = 0
        MiArticulo.Article.SDO_Plu_Aplicar = 0
        MiArticulo.Article.SDO_Depar_Aplicar = 0
        MiArticulo.Article.SDO_Tipo_Precio_Aplicar = 0
        MiArticulo.Article.SDO_Desc_Texto_Oferta = ""
        MiArticulo.Article.CodigoAsocPerfilSuplementos = 0
        MiArticulo.Article.PerfilSuplementos_Jalsavelnda = 0
        ' The entry and cloakroom fields are cleared, and both print options for entries and
        ' consumptions are set to 1.
        MiArticulo.Article.Articulo_Entrada = False
        MiArticulo.Article.Comentario_TipoEntrada1 = ""
        MiArticulo.Article.Comentario_TipoEntrada2 = ""
        MiArticulo.Article.Comentario_TipoEntrada3 = ""
        MiArticulo.Article.Adulto_Menos = 0
        MiArticulo.Article.Tipo_Precio_Consumicion = 0
        MiArticulo.Article.Numero_Consumiciones_Entrada = 0
        MiArticulo.Article.Articulo_Apto_Menores = False
        MiArticulo.Article.Articulo_Con_Num_Serie = False
        MiArticulo.Article.Pedir_Relaciones_Publicas = False
        MiArticulo.Article.Opcion_Impresion_Entradas = 1
        MiArticulo.Article.Opcion_Impresion_Consumiciones = 1
        MiArticulo.Article.Disenyo_Entradas = ""
        MiArticulo.Article.Disenyo_Consumiciones = ""
        MiArticulo.Article.Es_Guardarropa = False
        MiArticulo.Article.Numero_Prendas = 0
        MiArticulo.Article.Num_Impresiones_Guardarropa = 0
        MiArticulo.Article.Codigo_ConfigGuardarropa = 0
        ' Traceability is off, with profile 0.
        MiArticulo.Article.Articulo_Trazabilidad = False
        MiArticulo.Article.Perfil_Trazabilidad = 0
        ' Marca and TipoArticulo hold 1 or 0 from the start of the method, or 0 outside the
        ' management edition.
        MiArticulo.Article.Codigo_Marca = Marca
        MiArticulo.Article.Codigo_TipoArticulo = TipoArticulo
        ' Neither purchases nor sales are blocked, and both block reasons are empty.
        MiArticulo.Article.Bloqueo_Compras = False
        MiArticulo.Article.Motivo_Bloqueo_Compras = ""
        MiArticulo.Article.Bloqueo_Ventas = False
        MiArticulo.Article.Motivo_Bloqueo_Ventas = ""
        MiArticulo.Article.Observaciones_Factur = ""

        ' Only the values 2 and 3 in source column 27 make the article sellable at the point of
        ' sale.
        If Origen.CampoDecimal(27) = 2 OrElse Origen.CampoDecimal(27) = 3 Then
          ' Example: 3 in column 27 gives True, while 1 or 4 give False.
          MiArticulo.Article.Es_Articulo_Vendible_TPV = True
        Else
          MiArticulo.Article.Es_Articulo_Vendible_TPV = False
        End If

        ' Whether the article is sellable in management follows the edition, not the source data.
        MiArticulo.Article.Es_Articulo_Vendible_Gestion = AppConfiguration.IsManagementEdition()

        ' All green point values are cleared, and neither treatment nor voucher is linked.
        MiArticulo.Article.PuntoVerde_Por_Importe_Porcentaje = 0
        MiArticulo.Article.PuntoVerde_Importe = 0
        MiArticulo.Article.PuntoVerde_Porcentaje = 0
        MiArticulo.Article.PuntoVerde_IncluirEnElPrecio = False
        MiArticulo.Article.CodigoAsocTratamiento = 0
        MiArticulo.Article.CodigoAsocBono = 0

        ' Producto_Servicio is 1 in every edition other than One. Only the One edition looks at
        ' the department.
        If AppConfiguration.IsOneEdition() Then
          ' In the One edition, an article whose sales department is in _importedDepartmentCodes gets 1
          ' and any other gets 2. The check uses the department as read from the source, before
          ' the save loop may replace it with 99.
          If _importedDepartmentCodes.Contains(MiArticulo.Article.Cod_Depto_Venta) Then
            MiArticulo.Article.Producto_Servicio = 1
          Else
            MiArticulo.Article.Producto_Servicio = 2
          End If
        Else
          'Booking
          MiArticulo.Article.Producto_Servicio = 1
        End If

        ' The web and outlet flags are off and the keywords are empty.
        MiArticulo.Article.Articulo_Web = False
        MiArticulo.Article.ArticuloDestacable_Web = False
        MiArticulo.Article.Producto_Outlet = False
        MiArticulo.Article.KeyWords = ""

        Dim Escandallado As Decimal

        ' Column 35, already stored as Uds_Por_Caja, decides the coefficients. For example, 12
        ' sets Es_Coeficientes and passes 12 to Establecer_UdsEscandalladas_UdsEtiquetas, while 1
        ' or 0 leave both untouched.
        Escandallado = Origen.CampoDecimal(35)
        If Escandallado > 1 Then
          'Esto se hace para que active tambien el check de 'es_escandallado'
          MiArticulo.Article.Es_Coeficientes = True
          ' This call runs after all the other article fields are set, just before the save.
          MiArticulo.Establecer_UdsEscandalladas_UdsEtiquetas(Escandallado)
        End If
        'Tambien establecemos que el regimen de iva es el de por defecto
        MiArticulo.Article.RegimenIvaForzado = -1

        ' Each failed save is retried after the rejected references are replaced with fallback
        ' codes and the source value is logged. A column not listed below writes its message to
        ' both logs and leaves the While. That article is then not saved, and the For Each moves
        ' on to the next source row. When the save fails with no column in error, the method
        ' returns the exception text and no later article is imported. A column still rejected
        ' after its fallback is handled as one not listed.
        Dim ColumnasSustituidas As New List(Of String)
        ' ColumnasSustituidas is created again for each article because its declaration has an
        ' initializer, so a column handled for one article can still get its fallback for the
        ' next. Each turn of the While is one save attempt on the same MiArticulo, made after the
        ' fallbacks are applied.
        While Not MiArticulo.Grabar(False, True, True, True)

          ' GetColumnsInError lists the columns of the article row that carry an error after the
          ' failed save.
          Dim ListaColumnas() As DataColumn = MiArticulo.Article.GetColumnsInError()
          Dim ColumnaError As DataColumn

          If ListaColumnas.Length > 0 Then
            ' All columns in error are handled before the save is retried. A column that hits Case
            ' Else after others already got fallbacks still abandons the whole article.
            For Each ColumnaError In ListaColumnas
              ' The name is blanked when the column was already handled, and a blank name matches
              ' no Case. Example: CodFamilia fails, becomes 99 and is retried. If it fails again,
              ' the blank name falls to Case Else.
              Dim NombreColumna As String = If(ColumnasSustituidas.Contains(ColumnaError.ColumnName), "", ColumnaError.ColumnName)
              ' The name is added each time it is seen, so the list can hold repeats. Only
              ' membership in the list is ever checked.
              ColumnasSustituidas.Add(ColumnaError.ColumnName)
              Select Case NombreColumna
                Case "Cod_IVA_Compra"
                  ' Each log line shows the rejected source value, read again through Origen, not
                  ' the replacement value.
                  WriteLog("Código de Iva Compra " & Origen.CampoCodigo(19) & " inexistente. Se configurará código 99", 1)
                  MiArticulo.Article.Cod_IVA_Compra = 99
                Case "Codigo_IVA_Venta"
                  WriteLog("Código de Iva Venta  " & Origen.CampoCodigo(67) & " inexistente. Se configurará código 99", 1)
                  MiArticulo.Article.Codigo_IVA_Venta = 99
                Case "Codigo_Maxipantalla_Asoc_Combinado"
                  WriteLog("Código de Maxipantalla  " & Origen.CampoCodigo(132) & " inexistente, se configurará codigo 0", 1)
                  MiArticulo.Article.Codigo_Maxipantalla_Asoc_Combinado = 0
                Case "CodFamilia"
                  WriteLog("Código de Familia  " & Origen.CampoCodigo(3) & " inexistente. Se configurará código 99", 1)
                  MiArticulo.Article.CodFamilia = 99
                Case "CodSubfamilia"
                  WriteLog("Código de SubFamilia  " & Origen.CampoCodigo(4) & " inexistente. Se configurará código 99", 1)
                  MiArticulo.Article.CodSubfamilia = 99
                Case "Proveedor_Por_Defecto"
                  WriteLog("Código de Proveedor  " & Origen.CampoCodigo(135) & " inexistente. No se configurará", 1)
                  ' The supplier is set to 0 rather than 99, which matches the log text saying it
                  ' will not be configured.
                  MiArticulo.Article.Proveedor_Por_Defecto = 0
                Case "Cod_Depto_Venta"
                  WriteLog("Código de Departamento  " & Origen.CampoCodigo(40) & " inexistente. Se configurará código 99", 1)
                  MiArticulo.Article.Cod_Depto_Venta = 99
                Case Else
                  ' The message names the real column even when NombreColumna was blanked for a
                  ' repeat. It ends with the exception text from MiArticulo.
                  Dim Mensaje As String = String.Format("Tabla {0} código {1} no generado. Error en columna {2}: {3}", ColumnaError.Table.TableName, Origen.CampoCodigo(1), ColumnaError.ColumnName, MiArticulo.CadenaExcepcion)
                  ' The same message is written to log 2 and then to log 1.
                  WriteLog(Mensaje, 2)
                  WriteLog(Mensaje, 1)
                  ' Exit While also leaves the For Each over the columns, so any columns after
                  ' this one in ListaColumnas get no fallback.
                  Exit While
              End Select
            Next ColumnaError
          Else
            ' A failed save with no column in error ends the whole import here. This method does
            ' not undo articles saved earlier.
            Return MiArticulo.CadenaExcepcion
          End If

        End While

      Next
      '------------------escanda
      For Each Dr In Dt_Arti.Select("C8='S'")

        ' The second pass binds each article row the same way before any field is read.
        Origen.Enlazar(Dr)

        Notificador = _progressCallback
        If Notificador IsNot Nothing Then
          ' The progress text here is a fixed Spanish string, while the first pass uses a
          ' translated prefix.
          Notificador.Invoke("Importando Articulo " & Origen.CampoCodigo(1) & " ...")
        End If

        'Cargamos los datos del artículo del dET_arti
        Dim Row_PrecPact As DsArticulos.Articulos_PreciosPactadosRow
        Dim FilaPrecPact As DataRow
        ' Contador has an initializer, so it starts at 0 for each article. It serves the agreed
        ' prices, alternative codes and price lists as in the first pass.
        Dim Contador As Integer = 0

        ' FilaEscandalloAux holds one typed recipe row from Lin(1) at a time.
        Dim FilaEscandalloAux As DsArticulos.Articulos_EscandallosRow

        Dim NombreImagen As String

        ' LineaCont counts accepted recipe lines. The Es_Escandallado recovery in the retry loop
        ' reads it again.
        Dim LineaCont As Integer

        ' EscandalloDeEsteArticulo holds the recipe rows used only to choose the recipe type. The
        ' lines themselves come from a second Select.
        Dim EscandalloDeEsteArticulo As DataRow()
        Dim EscandalloAuxiliar As DataRow

        ' This pass uses the same field mapping as the first, plus recipe lines built from
        ' Dt_Esca.
        MiArticulo.Nuevo(Origen.CampoCodigo(1))

        MiArticulo.Article.Descripcion = Origen.CampoString(2)
        If MiArticulo.Article.Descripcion = "" Then MiArticulo.Article.Descripcion = "Descripción Genérica"
        MiArticulo.Article.CodFamilia = Origen.CampoCodigo(3)
        MiArticulo.Article.CodSubfamilia = Origen.CampoCodigo(4)
        MiArticulo.Article.Es_Inventariable = Origen.CampoLogico(24)
        MiArticulo.Article.Cod_IVA_Compra = Origen.CampoCodigo(19)
        MiArticulo.Article.Uds_Iniciales = 0
        MiArticulo.Article.Importe_Inicial = 0
        MiArticulo.Article.Uds_Compra = 0
        MiArticulo.Article.Importe_Compra = 0
        MiArticulo.Article.PMC = 0
        MiArticulo.Article.UPC = 0
        MiArticulo.Article.Proveedor_Por_Defecto = Origen.CampoCodigo(135)
        MiArticulo.Article.Tipo_Envase_Unidad = Origen.CampoString(139)
        MiArticulo.Article.Uds_Por_Caja = Origen.CampoDecimal(35)
        MiArticulo.Article.Precio_Por_Caja = 0
        MiArticulo.Article.Emitir_Etiqueta = Origen.CampoLogico(37)
        MiArticulo.Article.Descrip_Etiqueta_1 = Origen.CampoString(123)
        MiArticulo.Article.Proporcion_Ud_Superior = Origen.CampoDecimal(140)
        MiArticulo.Article.Precio_Venta_Ud_Superior = Origen.CampoDecimal(141)
        MiArticulo.Article.Es_Escandallado = Origen.CampoLogico(8)

        'Miramos que la primera línea de escandallos sea igual
        If MiArticulo.Article.Es_Escandallado Then
          ' This list holds the component codes already turned into lines for this article. When a
          ' component repeats in the source, only its first row is kept. A code is recorded even
          ' when its line was rejected, so later rows for that component are skipped as well.
          Dim list As New List(Of Long)
          ' Only the first row of this array is inspected, in the order Select returns them.
          EscandalloDeEsteArticulo = Dt_Esca.Select("Codigo=" & Origen.CampoCodigo(1))
          ' Only the first recipe row decides between type 2 and type 3. With no recipe rows for
          ' the code, Tipo_Escandallo and Es_Autoescandallado are not set here.
          If EscandalloDeEsteArticulo.Length > 0 Then
            ' The article code is compared with column 1 of the first recipe row, read by ordinal
            ' and converted with CLng. Example: article 500 with 500 there gives type 2 and
            ' self-recipe, and any other code gives type 3. A null value there makes CLng throw.
            If Origen.CampoCodigo(1) = CLng(EscandalloDeEsteArticulo(0)(1)) Then
              MiArticulo.Article.Tipo_Escandallo = 2
              MiArticulo.Article.Es_Autoescandallado = True
            Else
              MiArticulo.Article.Tipo_Escandallo = 3
              MiArticulo.Article.Es_Autoescandallado = False
            End If
          End If

          LineaCont = 0
          ' Recipe rows are selected again by article code, and each accepted row becomes a line
          ' in Lin(1).
          For Each EscandalloAuxiliar In Dt_Esca.Select("Codigo=" & Origen.CampoCodigo(1))
            Datarow_Escand.Enlazar(EscandalloAuxiliar)

            ' The component code from column 2 of the recipe row is the key used to detect
            ' repeats.
            If Not list.Contains(Datarow_Escand.CampoCodigo(2)) Then
              LineaCont = LineaCont + 1
              FilaEscandalloAux = CType(MiArticulo.Lin(1).NewRow, DsArticulos.Articulos_EscandallosRow)
              ' Each line is keyed by the article code. Articulo holds the component, and the
              ' description, units, PMC, UPC and both totals come from recipe columns 3 to 8.
              FilaEscandalloAux.Codigo = Origen.CampoCodigo(1)
              FilaEscandalloAux.Linea = LineaCont
              FilaEscandalloAux.Articulo = Datarow_Escand.CampoCodigo(2)
              FilaEscandalloAux.Descripcion = Datarow_Escand.CampoString(3)
              FilaEscandalloAux.Unidades = Datarow_Escand.CampoDecimal(4)
              FilaEscandalloAux.PMC = Datarow_Escand.CampoDecimal(5)
              FilaEscandalloAux.UPC = Datarow_Escand.CampoDecimal(6)
              FilaEscandalloAux.Total_A_PMC = Datarow_Escand.CampoDecimal(7)
              FilaEscandalloAux.Total_A_UPC = Datarow_Escand.CampoDecimal(8)

              If FilaEscandalloAux.HasErrors Then
                WriteLog("Revisar Escandallos del artículo " & Origen.CampoCodigo(1), 1)
                LineaCont = LineaCont - 1
              Else
                MiArticulo.Lin(1).Rows.Add(FilaEscandalloAux)
              End If
              list.Add(Datarow_Escand.CampoCodigo(2))

            End If

          Next


        End If
        ' The recipe totals are copied from the source after the lines are built. They are not
        ' recomputed from the lines.
        MiArticulo.Article.Uds_Escandalladas = Origen.CampoDecimal(9)
        MiArticulo.Article.Total_Escandallo_A_PMC = Origen.CampoDecimal(10)
        MiArticulo.Article.Total_Escandallo_A_UPC = Origen.CampoDecimal(11)

        MiArticulo.Article.Cambiar_PVP_Entrar_AlbaC = Origen.CampoLogico(142)
        MiArticulo.Article.Por_Increm_Precio_1 = Origen.CampoDecimal(143)
        MiArticulo.Article.Por_Increm_Precio_2 = Origen.CampoDecimal(144)
        MiArticulo.Article.Por_Increm_Precio_3 = Origen.CampoDecimal(145)
        MiArticulo.Article.Por_Increm_Precio_4 = Origen.CampoDecimal(146)
        MiArticulo.Article.Por_Increm_Precio_5 = Origen.CampoDecimal(147)
        MiArticulo.Article.Tipo_Redondeo = Origen.CampoDecimal(148)
        MiArticulo.Article.Multiplo_Redondeo = Origen.CampoDecimal(149)
        MiArticulo.Article.No_Dto_Compra_Calculo_Coste = Origen.CampoLogico(152)
        MiArticulo.Article.Cambiar_Precio_Si_Result_Mayor_Actual = Origen.CampoLogico(153)
        ' Es_Coeficientes stays False in this pass, because no check on column 35 runs before the
        ' save.
        MiArticulo.Article.Es_Coeficientes = False
        ' The sales department comes from column 40, as in the first pass, and the One edition
        ' check reads it further down.
        MiArticulo.Article.Cod_Depto_Venta = Origen.CampoCodigo(40)

        ' The image path is built exactly as in the first pass, with the same prefix and the same
        ' empty result on any exception.
        Try
          'Controlamos que el nombre tenga extensión para que no de excepción si se está insertando un artículo sin fichero de imagen
          NombreImagen = My.Computer.FileSystem.GetName(Origen.CampoString(41))
          If NombreImagen <> "" Then
            NombreImagen = RutaAuxWeb & NombreImagen
          End If
        Catch ex As Exception
          NombreImagen = ""
        End Try
        MiArticulo.Article.Ruta_Grafico = NombreImagen

        MiArticulo.Article.Descripcion_Abreviada = Origen.CampoString(42)
        MiArticulo.Article.Descripcion_Ticket = Origen.CampoString(43)
        MiArticulo.Article.Descripcion_Display = Origen.CampoString(44)
        MiArticulo.Article.Descripcion_Graf_Lin_1 = Origen.CampoString(45)
        MiArticulo.Article.Descripcion_Graf_Lin_2 = Origen.CampoString(46)
        ' CInt throws here as well when column 137 or 138 does not hold numeric text.
        MiArticulo.Article.Color_Fondo = CInt(Origen.CampoString(137))
        MiArticulo.Article.Color_Letra = CInt(Origen.CampoString(138))
        MiArticulo.Article.Codigo_IVA_Venta = Origen.CampoCodigo(67)
        MiArticulo.Article.Impresora_Aux = Origen.CampoDecimal(130).ToString.Replace("0", "")
        MiArticulo.Article.Es_Vendible = Origen.CampoLogico(70)
        MiArticulo.Article.Es_Descripcion_Libre = Origen.CampoLogico(131)
        MiArticulo.Article.Es_Confirmacion_Precio = False
        MiArticulo.Article.Es_Peso = Origen.CampoLogico(69)
        MiArticulo.Article.Es_Comisionable = Origen.CampoLogico(71)
        MiArticulo.Article.Es_Articulo_Dos_Por_Uno = Origen.CampoLogico(80)
        MiArticulo.Article.Es_No_Imprimir_Ticket_Si_Cero = Origen.CampoLogico(150)
        MiArticulo.Article.Es_No_Avisar_Si_Precio_O_Uds_Cero = Origen.CampoLogico(38)
        MiArticulo.Article.Es_Avisar_Modific_Precio_Peso = Origen.CampoLogico(220)
        ' The PVP and discount columns match the first pass: 47 to 51 and 52 to 56.
        MiArticulo.Article.PVP1 = Origen.CampoDecimal(47)
        MiArticulo.Article.PVP2 = Origen.CampoDecimal(48)
        MiArticulo.Article.PVP3 = Origen.CampoDecimal(49)
        MiArticulo.Article.PVP4 = Origen.CampoDecimal(50)
        MiArticulo.Article.PVP5 = Origen.CampoDecimal(51)
        MiArticulo.Article.Dto1 = Origen.CampoDecimal(52)
        MiArticulo.Article.Dto2 = Origen.CampoDecimal(53)
        MiArticulo.Article.Dto3 = Origen.CampoDecimal(54)
        MiArticulo.Article.Dto4 = Origen.CampoDecimal(55)
        MiArticulo.Article.Dto5 = Origen.CampoDecimal(56)
        MiArticulo.Article.AplicarDtosDelArticuloEn_Combinados = False
        MiArticulo.Article.AplicarDtosDelArticuloEn_Proporciones = False
        MiArticulo.Article.AplicarDtosDelArticuloEn_Tyc = False

        MiArticulo.Article.Por_Comision1 = Origen.CampoDecimal(72)
        MiArticulo.Article.Por_Comision2 = Origen.CampoDecimal(73)
        MiArticulo.Article.Por_Comision3 = Origen.CampoDecimal(74)
        MiArticulo.Article.Por_Comision4 = Origen.CampoDecimal(75)
        MiArticulo.Article.Por_Comision5 = Origen.CampoDecimal(76)
        MiArticulo.Article.Descripcion_Proporcion_1 = Origen.CampoString(202)
        ' The proportion blocks use the same eight-column layout as in the first pass.
        MiArticulo.Article.Es_Activar_Proporcion_2 = Origen.CampoLogico(82)
        MiArticulo.Article.Es_Activar_Proporcion_3 = Origen.CampoLogico(90)
        MiArticulo.Article.Es_Activar_Proporcion_4 = Origen.CampoLogico(154)
        MiArticulo.Article.Es_Activar_Proporcion_5 = Origen.CampoLogico(162)
        MiArticulo.Article.Es_Activar_Proporcion_6 = Origen.CampoLogico(170)
        MiArticulo.Article.Es_Activar_Proporcion_7 = Origen.CampoLogico(178)
        MiArticulo.Article.Es_Activar_Proporcion_8 = Origen.CampoLogico(186)
        MiArticulo.Article.Es_Activar_Proporcion_9 = Origen.CampoLogico(194)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_2 = Origen.CampoDecimal(89)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_3 = Origen.CampoDecimal(97)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_4 = Origen.CampoDecimal(161)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_5 = Origen.CampoDecimal(169)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_6 = Origen.CampoDecimal(177)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_7 = Origen.CampoDecimal(185)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_8 = Origen.CampoDecimal(193)
        MiArticulo.Article.Cantidad_Descontar_Proporcion_9 = Origen.CampoDecimal(201)
        MiArticulo.Article.Descripcion_Proporcion_2 = Origen.CampoString(83)
        MiArticulo.Article.Descripcion_Proporcion_3 = Origen.CampoString(91)
        MiArticulo.Article.Descripcion_Proporcion_4 = Origen.CampoString(155)
        MiArticulo.Article.Descripcion_Proporcion_5 = Origen.CampoString(163)
        MiArticulo.Article.Descripcion_Proporcion_6 = Origen.CampoString(171)
        MiArticulo.Article.Descripcion_Proporcion_7 = Origen.CampoString(179)
        MiArticulo.Article.Descripcion_Proporcion_8 = Origen.CampoString(187)
        MiArticulo.Article.Descripcion_Proporcion_9 = Origen.CampoString(195)
        MiArticulo.Article.PVP1_Proporcion_2 = Origen.CampoDecimal(84)
        MiArticulo.Article.PVP1_Proporcion_3 = Origen.CampoDecimal(92)
        MiArticulo.Article.PVP1_Proporcion_4 = Origen.CampoDecimal(156)
        MiArticulo.Article.PVP1_Proporcion_5 = Origen.CampoDecimal(164)
        MiArticulo.Article.PVP1_Proporcion_6 = Origen.CampoDecimal(172)
        MiArticulo.Article.PVP1_Proporcion_7 = Origen.CampoDecimal(180)
        MiArticulo.Article.PVP1_Proporcion_8 = Origen.CampoDecimal(188)
        MiArticulo.Article.PVP1_Proporcion_9 = Origen.CampoDecimal(196)
        MiArticulo.Article.PVP2_Proporcion_2 = Origen.CampoDecimal(85)
        MiArticulo.Article.PVP2_Proporcion_3 = Origen.CampoDecimal(93)
        MiArticulo.Article.PVP2_Proporcion_4 = Origen.CampoDecimal(157)
        MiArticulo.Article.PVP2_Proporcion_5 = Origen.CampoDecimal(165)
        MiArticulo.Article.PVP2_Proporcion_6 = Origen.CampoDecimal(173)
        MiArticulo.Article.PVP2_Proporcion_7 = Origen.CampoDecimal(181)
        MiArticulo.Article.PVP2_Proporcion_8 = Origen.CampoDecimal(189)
        MiArticulo.Article.PVP2_Proporcion_9 = Origen.CampoDecimal(197)
        MiArticulo.Article.PVP3_Proporcion_2 = Origen.CampoDecimal(86)
        MiArticulo.Article.PVP3_Proporcion_3 = Origen.CampoDecimal(94)
        MiArticulo.Article.PVP3_Proporcion_4 = Origen.CampoDecimal(158)
        MiArticulo.Article.PVP3_Proporcion_5 = Origen.CampoDecimal(166)
        MiArticulo.Article.PVP3_Proporcion_6 = Origen.CampoDecimal(174)
        MiArticulo.Article.PVP3_Proporcion_7 = Origen.CampoDecimal(182)
        MiArticulo.Article.PVP3_Proporcion_8 = Origen.CampoDecimal(190)
        MiArticulo.Article.PVP3_Proporcion_9 = Origen.CampoDecimal(198)
        MiArticulo.Article.PVP4_Proporcion_2 = Origen.CampoDecimal(87)
        MiArticulo.Article.PVP4_Proporcion_3 = Origen.CampoDecimal(95)
        MiArticulo.Article.PVP4_Proporcion_4 = Origen.CampoDecimal(159)
        MiArticulo.Article.PVP4_Proporcion_5 = Origen.CampoDecimal(167)
        MiArticulo.Article.PVP4_Proporcion_6 = Origen.CampoDecimal(175)
        MiArticulo.Article.PVP4_Proporcion_7 = Origen.CampoDecimal(183)
        MiArticulo.Article.PVP4_Proporcion_8 = Origen.CampoDecimal(191)
        MiArticulo.Article.PVP4_Proporcion_9 = Origen.CampoDecimal(199)
        MiArticulo.Article.PVP5_Proporcion_2 = Origen.CampoDecimal(88)
        MiArticulo.Article.PVP5_Proporcion_3 = Origen.CampoDecimal(96)
        MiArticulo.Article.PVP5_Proporcion_4 = Origen.CampoDecimal(160)
        MiArticulo.Article.PVP5_Proporcion_5 = Origen.CampoDecimal(168)
        MiArticulo.Article.PVP5_Proporcion_6 = Origen.CampoDecimal(176)
        MiArticulo.Article.PVP5_Proporcion_7 = Origen.CampoDecimal(184)
        MiArticulo.Article.PVP5_Proporcion_8 = Origen.CampoDecimal(192)
        MiArticulo.Article.PVP5_Proporcion_9 = Origen.CampoDecimal(200)
        MiArticulo.Article.Codigo_Perfil_Comentario = 1
        MiArticulo.Article.PerfilComentarios_Jalsavelnda = 0
        MiArticulo.Article.Articulo_Con_Alergias = False
        MiArticulo.Article.Descripcion_Ampliada = ""
        MiArticulo.Article.Descripcion_Adicional = ""
        MiArticulo.Article.PerfilComentarios_SyleNex = 0
        MiArticulo.Article.RutaGrafico_SyleNex = ""
        ' NO_VenderComoInvitacion is set to False here and again further down, and both
        ' assignments give the same result.
        MiArticulo.Article.NO_VenderComoInvitacion = False
        MiArticulo.Article.Es_Combinable = Origen.CampoLogico(68)
        MiArticulo.Article.Precio_Base_Combinado_1 = Origen.CampoDecimal(57)
        MiArticulo.Article.Precio_Base_Combinado_2 = Origen.CampoDecimal(58)
        MiArticulo.Article.Precio_Base_Combinado_3 = Origen.CampoDecimal(59)
        MiArticulo.Article.Precio_Base_Combinado_4 = Origen.CampoDecimal(60)
        MiArticulo.Article.Precio_Base_Combinado_5 = Origen.CampoDecimal(61)
        MiArticulo.Article.Precio_Aux_Combinado_1 = Origen.CampoDecimal(62)
        MiArticulo.Article.Precio_Aux_Combinado_2 = Origen.CampoDecimal(63)
        MiArticulo.Article.Precio_Aux_Combinado_3 = Origen.CampoDecimal(64)
        MiArticulo.Article.Precio_Aux_Combinado_4 = Origen.CampoDecimal(65)
        MiArticulo.Article.Precio_Aux_Combinado_5 = Origen.CampoDecimal(66)
        MiArticulo.Article.Es_Activar_Siempre_Combinado = Origen.CampoLogico(151)
        MiArticulo.Article.Obligatoriedad_Combinado = Origen.CampoDecimal(136)
        ' This pass stores the value of column 121 as it comes, without the mapping used in the
        ' first pass.
        MiArticulo.Article.Tipo_Asociacion_Combinado = Origen.CampoDecimal(121)
        ' The combination associations come from columns 120 and 132, as in the first pass.
        MiArticulo.Article.Codigo_Depto_Asoc_Combinado = Origen.CampoCodigo(120)
        MiArticulo.Article.Es_Articulo_Con_Puntos = Origen.CampoLogico(124)
        MiArticulo.Article.Puntos_Extra = Origen.CampoDecimal(125)
        MiArticulo.Article.Puntos_Por_Cada_X_Importe = Origen.CampoDecimal(218)
        MiArticulo.Article.Puntos_Regalar_Y_Puntos = Origen.CampoDecimal(219)
        MiArticulo.Article.Es_Articulo_Regalo = Origen.CampoLogico(126)
        MiArticulo.Article.Puntos_Necesarios_Articulo_Regalo = Origen.CampoDecimal(127)
        MiArticulo.Article.Es_Modificado_Etiquetas = Origen.CampoLogico(81)

        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_1 = False
        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_2 = False
        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_3 = False
        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_4 = False
        MiArticulo.Article.Es_Modificado_Etiquetas_PrecioDto_5 = False

        ' FechaUltimaModificacion gets the minimum date in this pass too.
        MiArticulo.Article.FechaUltimaModificacion = zSQL.FechaMinima()
        MiArticulo.Article.ActivarComentAuto = Origen.CampoLogico(223)
        MiArticulo.Article.Precio_Modificable = Origen.CampoLogico(134)
        MiArticulo.Article.Articulo_Inactivo = False

        'Precios pactados

        Contador = 0

        ' Agreed prices are built as in the first pass, with Linea restarting at 1 and gaps left
        ' by rejected rows.
        For Each FilaPrecPact In Dt_Oft5.Select("Codigo=" & Origen.CampoCodigo(1))
          Datarow_PrecPact.Enlazar(FilaPrecPact)

          Contador = Contador + 1

          Row_PrecPact = CType(MiArticulo.Lin(4).NewRow, DsArticulos.Articulos_PreciosPactadosRow)
          Row_PrecPact.Codigo = Origen.CampoCodigo(1)
          Row_PrecPact.Numero = 1
          Row_PrecPact.Linea = Contador
          Row_PrecPact.Codigo_Proveedor = Datarow_PrecPact.CampoCodigo(2)
          Row_PrecPact.Precio = Datarow_PrecPact.CampoDecimal(4)
          Row_PrecPact.Dto = Datarow_PrecPact.CampoDecimal(5)
          Row_PrecPact.Uds_Regaladas = Datarow_PrecPact.CampoDecimal(6)
          Row_PrecPact.Intervalo_Uds_Regaladas = Datarow_PrecPact.CampoDecimal(7)
          Row_PrecPact.Fecha_Inicial = Datarow_PrecPact.CampoFecha(8)
          Row_PrecPact.Fecha_Final = Datarow_PrecPact.CampoFecha(9, zSQL.FechaMaxima)

          If Row_PrecPact.HasErrors Then
            WriteLog("Revisar Líneas de Precios pactados del artículo " & Origen.CampoCodigo(1), 1)
          Else
            MiArticulo.Lin(4).Rows.Add(Row_PrecPact)
          End If

        Next

        'Codigos Alternativos
        Dim Row_Aler As DsArticulos.Articulos_AlternativosRow
        Dim FilaAlter As DataRow

        Contador = 0

        ' Alternative codes are built as in the first pass, including the leading zero trim for
        ' values accepted as numeric.
        For Each FilaAlter In Dt_Sort.Select("Codigo=" & Origen.CampoCodigo(1))
          Datarow_Alter.Enlazar(FilaAlter)

          Contador = Contador + 1

          Row_Aler = CType(MiArticulo.Lin(5).NewRow, DsArticulos.Articulos_AlternativosRow)
          Row_Aler.Codigo = Origen.CampoCodigo(1)

          Row_Aler.Linea = Contador

          Dim v As String = Datarow_Alter.CampoString(2)
          If zRutinas.IsNumericoPuro(v) Then
            v = v.TrimStart("0"c)
            Row_Aler.Codigo_Alternativo = v
          Else
            Row_Aler.Codigo_Alternativo = v

          End If

          Row_Aler.Codigo_Proveedor = Datarow_Alter.CampoCodigo(3)
          Row_Aler.Unidades = Datarow_Alter.CampoDecimal(6)
          If Datarow_Alter.CampoLogico(7) Then
            Row_Aler.Tipo = 1
          Else
            Row_Aler.Tipo = 3
          End If

          If Row_Aler.HasErrors Then
            WriteLog("Revisar Líneas de Códigos Alternativos del artículo " & Origen.CampoCodigo(1), 1)
          Else
            MiArticulo.Lin(5).Rows.Add(Row_Aler)
          End If

        Next

        'En caso de que sea Gestión se crean tarifas
        Dim drTarifas As DsArticulos.Articulos_TarifasFacturRow

        ' Price lists are built exactly as in the first pass. They exist only in the management
        ' edition and are numbered over the enabled lists.
        If AppConfiguration.IsManagementEdition() Then
          Contador = 0

          If GeneraTarifaInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 1
            drTarifas.Linea = Contador

            If PreciosConIVA_1 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP1
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP1
            End If

            drTarifas.Dto1 = Origen.CampoDecimal(52)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 1 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If

          If Pvp2ComoInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 2
            drTarifas.Linea = Contador

            If PreciosConIVA_2 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP2
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP2
            End If

            drTarifas.Dto1 = Origen.CampoDecimal(53)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 2 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If


          If Pvp3ComoInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 3
            drTarifas.Linea = Contador

            If PreciosConIVA_3 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP3
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP3
            End If

            drTarifas.Dto1 = Origen.CampoDecimal(54)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 3 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If

          If Pvp4ComoInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 4
            drTarifas.Linea = Contador

            If PreciosConIVA_4 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP4
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP4
            End If

            drTarifas.Dto1 = Origen.CampoDecimal(55)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 4 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If

          If Pvp5ComoInsertada Then
            Contador = Contador + 1
            drTarifas = CType(MiArticulo.Lin(6).NewRow, DsArticulos.Articulos_TarifasFacturRow)
            drTarifas.Codigo = MiArticulo.Article.Codigo
            drTarifas.Codigo_Tarifa = 5
            drTarifas.Linea = Contador

            If PreciosConIVA_5 Then
              drTarifas.Precio_Con_IVA = MiArticulo.Article.PVP5
              drTarifas.Precio_Sin_IVA = 0
            Else
              drTarifas.Precio_Con_IVA = 0
              drTarifas.Precio_Sin_IVA = MiArticulo.Article.PVP5
            End If

            drTarifas.Dto1 = Origen.CampoDecimal(56)
            drTarifas.Dto2 = 0
            drTarifas.Comision1 = MiArticulo.Article.Por_Comision1
            drTarifas.Comision2 = MiArticulo.Article.Por_Comision2
            drTarifas.Comision3 = MiArticulo.Article.Por_Comision3
            drTarifas.Comision4 = MiArticulo.Article.Por_Comision4
            drTarifas.Comision5 = MiArticulo.Article.Por_Comision5

            If drTarifas.HasErrors Then
              WriteLog("Revisar Tarifa 5 del artículo " & Origen.CampoCodigo(1), 1)
            Else
              MiArticulo.Lin(6).Rows.Add(drTarifas)
            End If
          End If
        End If

        MiArticulo.Article.Descrip_Etiqueta_2 = ""
        MiArticulo.Article.Descrip_Etiqueta_3 = ""
        ' The kitchen description again comes directly from column 2, so it stays empty when the
        ' source description is empty.
        MiArticulo.Article.Descripcion_Cocina = Origen.CampoString(2)
        MiArticulo.Article.Descripcion_Graf_Lin_3 = ""
        MiArticulo.Article.Libre1 = False
        MiArticulo.Article.Libre2 = False
        MiArticulo.Article.Libre3 = False
        MiArticulo.Article.PLU_Descontar_Proporcion_2 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_3 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_4 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_5 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_6 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_7 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_8 = 0
        MiArticulo.Article.PLU_Descontar_Proporcion_9 = 0
        MiArticulo.Article.Activar_Coste_Manual_En_Ventas = False
        MiArticulo.Article.Coste_Manual = 0
        MiArticulo.Article.Fecha_Inicial_Oferta = zSQL.FechaMinima()
        MiArticulo.Article.Fecha_Final_Oferta = zSQL.FechaMinima()
        MiArticulo.Article.Tipo_Oferta_Activa = 0
        MiArticulo.Article.Oferta1_Precio = 0
        MiArticulo.Article.Oferta1_Dto = 0
        MiArticulo.Article.Oferta2_Cada_x_Uds = 0
        MiArticulo.Article.Oferta2_TipoPrecio_Primeras = 0
        MiArticulo.Article.Oferta2_x_Uds_Regalo = 0
        MiArticulo.Article.Oferta2_Plu_Regalo = 0
        MiArticulo.Article.Oferta2_Dep_Regalo = 0
        MiArticulo.Article.Oferta2_Descrip_Regalo = ""
        MiArticulo.Article.Oferta3_Primeras_x_Uds = 0
        MiArticulo.Article.Oferta3_TipoPrecio_Primeras = 0
        MiArticulo.Article.Oferta3_Precio_Primeras = 0
        MiArticulo.Article.Oferta3_Siguientes_x_Uds = 0
        MiArticulo.Article.Oferta3_Precio_Siguientes = 0
        MiArticulo.Article.Oferta4_Cada_x_Uds = 0
        MiArticulo.Article.Oferta4_Precio = 0
        MiArticulo.Article.Oferta5_Desde_x_Uds_1 = 0
        MiArticulo.Article.Oferta5_Hasta_x_Uds_1 = 0
        MiArticulo.Article.Oferta5_Precio_1 = 0
        MiArticulo.Article.Oferta5_Descuento_1 = 0
        MiArticulo.Article.Oferta5_Desde_x_Uds_2 = 0
        MiArticulo.Article.Oferta5_Hasta_x_Uds_2 = 0
        MiArticulo.Article.Oferta5_Precio_2 = 0
        MiArticulo.Article.Oferta5_Descuento_2 = 0
        MiArticulo.Article.Oferta5_Desde_x_Uds_3 = 0
        MiArticulo.Article.Oferta5_Hasta_x_Uds_3 = 0
        MiArticulo.Article.Oferta5_Precio_3 = 0
        MiArticulo.Article.Oferta5_Descuento_3 = 0
        MiArticulo.Article.Oferta5_Desde_x_Uds_4 = 0
        MiArticulo.Article.Oferta5_Hasta_x_Uds_4 = 0
        MiArticulo.Article.Oferta5_Precio_4 = 0
        MiArticulo.Article.Oferta5_Descuento_4 = 0
        MiArticulo.Article.Prefijo_Texto_Oferta = ""
        ' Descripcion_Combinado comes from column 42, the same column as the abbreviated
        ' description.
        MiArticulo.Article.Descripcion_Combinado = Origen.CampoString(42)
        MiArticulo.Article.Es_PlatoDeMenu = False
        MiArticulo.Article.CodigoAsocMenu = 0
        MiArticulo.Article.CodigoAsocPack = 0
        MiArticulo.Article.CodigoAsocFastFood = 0
        MiArticulo.Article.CodigoAsocSugerencias = 0
        MiArticulo.Article.Descripcion_Combinado = Origen.CampoString(42)
        ' Unlike the first pass, UltimaFechaUPC here takes the current time.
        MiArticulo.Article.UltimaFechaUPC = Date.Now()
        ' The screen code comes from column 132, and the retry loop can reset it to 0.
        MiArticulo.Article.Codigo_Maxipantalla_Asoc_Combinado = Origen.CampoCodigo(132)
        MiArticulo.Article.SDO_Por_Cada_Unidad = 0
        MiArticulo.Article.SDO_Aplicar_x_Unidades = 0
        MiArticulo.Article.SDO_Tipo_Aplicar = 0
        MiArticulo.Article.SDO_Plu_Aplicar = 0
        MiArticulo.Article.SDO_Depar_Aplicar = 0
        MiArticulo.Article.SDO_Tipo_Precio_Aplicar = 0
        MiArticulo.Article.SDO_Desc_Texto_Oferta = ""
        MiArticulo.Article.CodigoAsocPerfilSuplementos = 0
        MiArticulo.Article.PerfilSuplementos_Jalsavelnda = 0
        MiArticulo.Article.Articulo_Entrada = False
        MiArticulo.Article.Comentario_TipoEntrada1 = ""
        MiArticulo.Article.Comentario_TipoEntrada2 = ""
        MiArticulo.Article.Comentario_TipoEntrada3 = ""
        MiArticulo.Article.Adulto_Menos = 0
        MiArticulo.Article.Tipo_Precio_Consumicion = 0
        MiArticulo.Article.Numero_Consumiciones_Entrada = 0
        MiArticulo.Article.Articulo_Apto_Menores = False
        MiArticulo.Article.Articulo_Con_Num_Serie = False
        MiArticulo.Article.Pedir_Relaciones_Publicas = False
        MiArticulo.Article.Opcion_Impresion_Entradas = 1
        MiArticulo.Article.Opcion_Impresion_Consumiciones = 1
        MiArticulo.Article.Disenyo_Entradas = ""
        MiArticulo.Article.Disenyo_Consumiciones = ""
        MiArticulo.Article.Es_Guardarropa = False
        MiArticulo.Article.Numero_Prendas = 0
        MiArticulo.Article.Num_Impresiones_Guardarropa = 0
        MiArticulo.Article.Codigo_ConfigGuardarropa = 0
        MiArticulo.Article.Articulo_Trazabilidad = False
        MiArticulo.Article.Perfil_Trazabilidad = 0
        ' Brand and type come from the values fixed at the start of the method, as in the first
        ' pass.
        MiArticulo.Article.Codigo_Marca = Marca
        MiArticulo.Article.Codigo_TipoArticulo = TipoArticulo
        MiArticulo.Article.Bloqueo_Compras = False
        MiArticulo.Article.Motivo_Bloqueo_Compras = ""
        MiArticulo.Article.Bloqueo_Ventas = False
        MiArticulo.Article.Motivo_Bloqueo_Ventas = ""
        MiArticulo.Article.Observaciones_Factur = ""

        ' The same TPV rule as in the first pass applies: only 2 or 3 in column 27 gives True.
        If Origen.CampoDecimal(27) = 2 OrElse Origen.CampoDecimal(27) = 3 Then
          MiArticulo.Article.Es_Articulo_Vendible_TPV = True
        Else
          MiArticulo.Article.Es_Articulo_Vendible_TPV = False
        End If

        MiArticulo.Article.Es_Articulo_Vendible_Gestion = AppConfiguration.IsManagementEdition()

        MiArticulo.Article.PuntoVerde_Por_Importe_Porcentaje = 0
        MiArticulo.Article.PuntoVerde_Importe = 0
        MiArticulo.Article.PuntoVerde_Porcentaje = 0
        MiArticulo.Article.PuntoVerde_IncluirEnElPrecio = False
        MiArticulo.Article.Articulo_Web = False
        MiArticulo.Article.ArticuloDestacable_Web = False
        MiArticulo.Article.Producto_Outlet = False
        MiArticulo.Article.KeyWords = ""
        ' The accounting accounts and NO_VenderComoInvitacion are set here, later in the field
        ' order than in the first pass.
        MiArticulo.Article.Cuenta_PGC_Compras = ""
        MiArticulo.Article.Cuenta_PGC_Ventas = ""
        MiArticulo.Article.NO_VenderComoInvitacion = False
        MiArticulo.Article.CodigoAsocTratamiento = 0
        MiArticulo.Article.CodigoAsocBono = 0

        ' Producto_Servicio follows the same rule as in the first pass, using the department read
        ' from column 40.
        If AppConfiguration.IsOneEdition() Then
          If _importedDepartmentCodes.Contains(MiArticulo.Article.Cod_Depto_Venta) Then
            MiArticulo.Article.Producto_Servicio = 1
          Else
            MiArticulo.Article.Producto_Servicio = 2
          End If
        Else
          'Booking
          MiArticulo.Article.Producto_Servicio = 1
        End If

        'Tambien establecemos que el regimen de iva es el de por defecto
        MiArticulo.Article.RegimenIvaForzado = -1

        ' This uses the same retry scheme as the first pass, plus recovery for Es_Escandallado.
        ' Only the IVA, screen, family and subfamily codes get fallbacks here. A rejected supplier
        ' or sales department falls to the Case Else branch, and the article is skipped, as does
        ' a column still rejected after its recovery.
        Dim ColumnasSustituidas As New List(Of String)
        ' ColumnasSustituidas is fresh for each article, as in the first pass. Each turn of this
        ' While is one save attempt.
        While Not MiArticulo.Grabar(False, True, True, True)

          Dim ListaColumnas() As DataColumn = MiArticulo.Article.GetColumnsInError()
          Dim ColumnaError As DataColumn

          If ListaColumnas.Length > 0 Then
            For Each ColumnaError In ListaColumnas
              ' Repeated columns are blanked in the same way as in the first pass, so a second
              ' failure on the same column reaches Case Else.
              Dim NombreColumna As String = If(ColumnasSustituidas.Contains(ColumnaError.ColumnName), "", ColumnaError.ColumnName)
              ColumnasSustituidas.Add(ColumnaError.ColumnName)
              Select Case NombreColumna
                Case "Cod_IVA_Compra"
                  WriteLog("Código de Iva Compra " & Origen.CampoCodigo(19) & " inexistente. Se configurará código 99", 1)
                  MiArticulo.Article.Cod_IVA_Compra = 99
                Case "Codigo_IVA_Venta"
                  WriteLog("Código de Iva Venta  " & Origen.CampoCodigo(67) & " inexistente. Se configurará código 99", 1)
                  MiArticulo.Article.Codigo_IVA_Venta = 99
                Case "Codigo_Maxipantalla_Asoc_Combinado"
                  WriteLog("Código de Maxipantalla  " & Origen.CampoCodigo(132) & " inexistente, se configurará codigo 0", 1)
                  MiArticulo.Article.Codigo_Maxipantalla_Asoc_Combinado = 0
                ' This recovers from a rejected recipe flag. If there are units above zero but no
                ' accepted recipe lines, the units are cleared first. With zero units, the flag is
                ' dropped and the type goes back to 1 when there are no lines; when lines exist,
                ' units are set to 1 instead. Example: 0 units with 3 accepted lines gives
                ' Uds_Escandalladas 1 and another save attempt.
                Case "Es_Escandallado"
                  If MiArticulo.Article.Uds_Escandalladas > 0 AndAlso LineaCont = 0 Then
                    MiArticulo.Article.Uds_Escandalladas = 0
                  End If
                  ' With units above zero and accepted lines present, neither step changes
                  ' anything. The next save fails in the same way, and the repeated column then
                  ' goes to Case Else.
                  If MiArticulo.Article.Uds_Escandalladas = 0 Then
                    If LineaCont = 0 Then
                      MiArticulo.Article.Es_Escandallado = False
                      MiArticulo.Article.Tipo_Escandallo = 1
                      MiArticulo.Article.Es_Autoescandallado = False
                    Else
                      MiArticulo.Article.Uds_Escandalladas = 1
                    End If
                    ' The log line is written only in the zero-unit branch, after the flag or the
                    ' units have been changed.
                    WriteLog("Revisar escandallo del artículo " & Origen.CampoCodigo(1), 1)
                  End If
                ' A rejected Uds_Escandalladas changes nothing before the retry. If the same
                ' column is reported again, its blank name goes to Case Else.
                Case "Uds_Escandalladas"
                Case "CodFamilia"
                  WriteLog("Código de Familia  " & Origen.CampoCodigo(3) & " inexistente. Se configurará código 99", 1)
                  MiArticulo.Article.CodFamilia = 99
                Case "CodSubfamilia"
                  WriteLog("Código de SubFamilia  " & Origen.CampoCodigo(4) & " inexistente. Se configurará código 99", 1)
                  MiArticulo.Article.CodSubfamilia = 99
                Case Else
                  ' The same message goes to both logs as in the first pass, and Exit While leaves
                  ' this article unsaved.
                  Dim Mensaje As String = String.Format("Tabla {0} código {1} no generado. Error en columna {2}: {3}", ColumnaError.Table.TableName, Origen.CampoCodigo(1), ColumnaError.ColumnName, MiArticulo.CadenaExcepcion)
                  WriteLog(Mensaje, 2)
                  WriteLog(Mensaje, 1)
                  Exit While
              End Select
            Next ColumnaError
          Else
            ' A failed save with no column in error ends the import here as well, and articles
            ' saved earlier stay in place.
            Return MiArticulo.CadenaExcepcion
          End If

        End While

      Next

      ' Both passes set Codigo_Perfil_Comentario to 1 for every article, and this message records
      ' that once for the whole import.
      WriteLog("Se ha asignado un Perfil de Comentarios genérico a todos los artículos", 1)

      ' An empty string means both passes ran to the end. Every early return carries a message
      ' instead.
      Return ""

    End Function

#End Region

End Class
