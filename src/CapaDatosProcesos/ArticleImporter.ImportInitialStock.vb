' Builds opening stock from legacy FATS tables and saves one initial-stock document per warehouse.
' ImportInitialStock loads three FATS tables: articles, per-warehouse stock, and size/colour (TyC)
' stock. It adds key columns so rows can be filtered by article code. It creates one
' InitialStockLoader for each row of the Almacenes table. It then walks each stocked article,
' adding a line, plus TyC sublines where the article has them, to the loader of the stock row's
' warehouse, and finally saves the loaders that received lines. FillArticleProfile separately
' copies one FATS article row into an article profile row, reading some fields and setting the
' rest to fixed values.
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zUtil
Imports CapaUtil.zForms
Imports CapaUtil.clUltMensaje
Imports CapaDatos_Gestion
Imports System.Data.SqlClient

Partial Public Class ArticleImporter

    ' ------------------ FUNCIONES PARA CARGA INICIAL DE STOCKS ------------------------

    Public Function ImportInitialStock(useFirstPrice As Boolean) As String

        'Import FATS
        Dim dtArticulosFATS As New DataTable
        Dim dtStockFATS As New DataTable
        Dim dtStockTyCFATS As New DataTable
        ' These three wrappers are reused for every row and re-bound with Enlazar before each
        ' read, so a read always reflects the row bound most recently.
        Dim rowArtFATS As New CapaUtil.DatarowFATS
        Dim rowStockFATS As New CapaUtil.DatarowFATS
        Dim rowStockTyCFATS As New CapaUtil.DatarowFATS

        'SUBLINEAS STOCKS
        Dim DtSubLinStocksTyc As New CapaDatos_Stocks.DsStockInicial.StockInicial_Sublineas_TyCDataTable

        'Variables
        Dim v_ClsStock As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

        Dim DtStock As New CapaDatos_Stocks.DsStock.DTStockDataTable

        Dim row As DataRow
        Dim rowSubArt As DataRow
        Dim rowArtTy As DataRow
        Dim rowStock As DataRow
        Dim rowTyc As DataRow

        ' The handler is called null-conditionally, so when no handler is set, progress is not
        ' reported and the import runs normally.
        _progressHandler?.Invoke("Importando Stock Inicial/Stock Mínimo y Máximo de Artículos...")

        'Cargar Datos
        dtArticulosFATS = LoadFatsTable(13, 1, 134)

        'Cargar Datos Tabla Stocks
        dtStockFATS = LoadFatsTable(14, 1, 10)

        'Cargar Datos Tabla Stocks Sub Líneas TyC
        dtStockTyCFATS = LoadFatsTable(116, 1, 203)

        ' The checks run only after all three loads have been attempted. Any missing table ends
        ' the import with a message and nothing saved; an empty string is returned only at the
        ' end.
        If dtArticulosFATS Is Nothing Then
            Return "Error cargando información FATS de Artículos"
        End If

        If dtStockFATS Is Nothing Then
            Return "Error cargando información FATS de Stock"
        End If

        If dtStockTyCFATS Is Nothing Then
            Return "Error cargando información de Stock TyC"
        End If

        ' Codigo gives each stock row a typed article key for the Select filters in the main loop.
        ' The string read from the row is converted to Long when it is assigned.
        dtStockFATS.Columns.Add("Codigo", GetType(Long))

        For Each rowStock In dtStockFATS.Select
            rowStockFATS.Enlazar(rowStock)
            rowStock("Codigo") = rowStockFATS.CampoString(1, 13)
        Next

        dtStockTyCFATS.Columns.Add("Codigo", GetType(Long))
        dtStockTyCFATS.Columns.Add("Almacen", GetType(Integer))

        ' Rows whose field 202 is not numeric are skipped and keep DBNull in Codigo and Almacen.
        ' They therefore never match a later "Codigo=" filter.
        For Each rowTyc In dtStockTyCFATS.Select
            rowStockTyCFATS.Enlazar(rowTyc)
            If Not IsNumeric(rowStockTyCFATS.CampoString(202, 2)) Then Continue For
            rowTyc("Codigo") = rowStockTyCFATS.CampoString(1, 13)
            rowTyc("Almacen") = rowStockTyCFATS.CampoString(202, 2)
        Next

        ' Maps each warehouse code to its loader, and each loader collects the lines and sublines
        ' for that warehouse. A repeated warehouse code in Almacenes would make Add throw.
        Dim dicDatarowStock As New Dictionary(Of Decimal, InitialStockLoader)

        Dim Adaptador_Almacenes As New zTableAdapter
        Dim dtAlmacen As New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable
        Adaptador_Almacenes.Fill(dtAlmacen, "*", "Almacenes", "", "", True, True, "")

        Dim Fila As CapaDatos_Stocks.DsAlmacenes.AlmacenesRow

        For Each Fila In dtAlmacen.Select
            Dim dr As New InitialStockLoader(True)
            ' Leer_o_Nuevo is given the warehouse code before the loader is stored, and the same
            ' loader is later filled and saved.
            dr.Leer_o_Nuevo(Fila.Codigo)
            dicDatarowStock.Add(Fila.Codigo, dr)
        Next

        ' One counter serves every warehouse and advances only when a line is actually added. Line
        ' numbers are therefore unique across the whole run, and TyC sublines carry the number of
        ' the line they belong to.
        Dim nLinea As Integer = 1

        For Each row In dtArticulosFATS.Select 'Cada Articulo
            rowArtFATS.Enlazar(row)
            ' Only articles whose logical field 24 is set are imported, and an article code of 0
            ' is skipped as well.
            If Not rowArtFATS.CampoLogico(24) Then Continue For 'SOLO STOCK SI
            Dim Codigo_Art As Decimal = rowArtFATS.CampoCodigo(1, 0)
            If Codigo_Art = 0 Then Continue For
            Dim Des_Art As String = rowArtFATS.CampoString(2, 0)

            _progressHandler?.Invoke("Stock Inicial/Stock Mínimo Máximo " & Codigo_Art.ToString("0"))

            ' The filter matches stock rows whose derived Codigo equals this article's code,
            ' giving one row per warehouse holding stock for it.
            For Each rowSubArt In dtStockFATS.Select("Codigo=" & rowArtFATS.CampoCodigo(1, 0))

                rowStockFATS.Enlazar(rowSubArt)

                ' Field 2 of the stock row is the warehouse code used as the dictionary key. Rows
                ' for warehouses not present in Almacenes fail the check below and are dropped
                ' without a log entry.
                Dim Codigo_SubArt As Decimal = rowStockFATS.CampoCodigo(2, 0)

                Dim precio_Actual As Decimal
                ' The flag chooses field 14 or field 15 of the article row as the unit price for
                ' every line of that article.
                If useFirstPrice Then
                    precio_Actual = rowArtFATS.CampoDecimal(14, 0)
                Else
                    precio_Actual = rowArtFATS.CampoDecimal(15, 0)
                End If


                If dicDatarowStock.ContainsKey(Codigo_SubArt) Then

                    Dim dr As InitialStockLoader = dicDatarowStock(Codigo_SubArt)

                    Dim Fila_StockLinea As CapaDatos_Stocks.DsStockInicial.StockInicial_LineasRow = dr.Lin(1).NewRow
                    Fila_StockLinea.Almacen = CType(rowStockFATS.CampoCodigo(2, 0), Decimal)
                    Fila_StockLinea.Linea = nLinea 'Id de la línea (no modificar)
                    Fila_StockLinea.Cod_Articulo = rowArtFATS.CampoCodigo(1, 0)
                    Fila_StockLinea.Uds = rowStockFATS.CampoDecimal(10, 0)
                    Fila_StockLinea.Precio_Unitario = precio_Actual
                    ' For example, Uds 4 at Precio_Unitario 2.50 gives Precio_Total 10.00.
                    Fila_StockLinea.Precio_Total = Fila_StockLinea.Uds * Fila_StockLinea.Precio_Unitario

                    ' Size/colour sublines are built only for articles whose logical field 38 is
                    ' set, and only if the line has no errors so far.
                    If rowArtFATS.CampoLogico(38) AndAlso Not Fila_StockLinea.HasErrors Then
                        For Each rowArtTy In dtStockTyCFATS.Select("Codigo=" & rowArtFATS.CampoCodigo(1, 0))
                            rowStockTyCFATS.Enlazar(rowArtTy)
                            ' Only TyC rows whose field 202 equals this stock row's warehouse code
                            ' are expanded, so each warehouse gets only its own size/colour
                            ' quantities.
                            If CDec(rowStockTyCFATS.CampoString(202, 2)) = rowStockFATS.CampoCodigo(2, 0) Then

                                'Añadir color y talla
                                For numColor As Integer = 0 To 9
                                    Dim contTalla As Integer = 0
                                    ' Fields 2 to 201 hold 10 colours of 20 sizes each, and colour
                                    ' n (0-based) uses fields 2+20n to 21+20n. For example, with
                                    ' numColor = 1 the fields run 22 to 41, so field 22 becomes D1
                                    ' = 1, D2 = 2, and field 41 becomes D1 = 20, D2 = 2.
                                    For i2 As Integer = 2 + numColor * 20 To 21 + numColor * 20
                                        contTalla += 1
                                        Dim Fila_StockLineaTyC As CapaDatos_Stocks.DsStockInicial.StockInicial_Sublineas_TyCRow = dr.Lin(3).NewRow
                                        Fila_StockLineaTyC.Almacen = CType(rowStockTyCFATS.CampoString(202, 2), Decimal)
                                        Fila_StockLineaTyC.Cod_Articulo = rowArtFATS.CampoCodigo(1, 0)
                                        Fila_StockLineaTyC.Linea = nLinea
                                        Fila_StockLineaTyC.D1 = contTalla
                                        Fila_StockLineaTyC.D2 = numColor + 1
                                        Fila_StockLineaTyC.D3 = 0
                                        Fila_StockLineaTyC.Uds = rowStockTyCFATS.CampoDecimal(i2, 0)
                                        ' Cells with zero units are not stored, so only sizes and
                                        ' colours that hold stock produce sublines.
                                        If Fila_StockLineaTyC.Uds <> 0 AndAlso Not Fila_StockLineaTyC.HasErrors Then dr.Lin(3).Rows.Add(Fila_StockLineaTyC)
                                    Next
                                Next
                            End If
                        Next
                    End If

                    ' A line with errors is logged and not added, and nLinea does not advance, so
                    ' the next accepted line reuses the number.
                    If Not Fila_StockLinea.HasErrors Then
                        nLinea += 1
                        dr.Lin(1).Rows.Add(Fila_StockLinea)
                    Else
                        WriteLog("Revisar Stock inicial del artículo " & rowArtFATS.CampoCodigo(1, 0), 1)
                    End If

                End If

            Next

        Next


        ' Only warehouses that received at least one line are saved. A failed save is logged with
        ' the loader's exception text, the loop moves on to the next warehouse, and the function
        ' still returns an empty string.
        For Each key As Decimal In dicDatarowStock.Keys

            Dim key_dr As InitialStockLoader = dicDatarowStock(key)
            If key_dr.Lin(1).Rows.Count > 0 Then
                _progressHandler?.Invoke("Grabando Stock Inicial Almacén: " & key.ToString("0"))
                If Not key_dr.Grabar(False, True, True, True) Then
                    WriteLog(String.Format("ERRROR GRABANDO STOCK INICIAL DEL ALMACÉN '{0:0}' msg: {1}", key, key_dr.CadenaExcepcion), 1)
                End If
            End If
        Next

        Return ""

    End Function 'Fin

    ''' <summary>
    ''' Fills the caller's profile row in place, with the line and screen position supplied by the
    ''' caller. Every other column comes either from the FATS row or from a fixed value.
    ''' </summary>
    Private Sub FillArticleProfile(linea As Decimal, posicion As Decimal, fats As CapaUtil.DatarowFATS, ByRef perfil As CapaDatos.DsPerfilesArticulos.Articulos_PerfilRow)

        ' For the graphic path, only the file name from field 15 is kept, and it is prefixed with
        ' this folder string. Any exception while extracting the name leaves the path empty.
        Dim Carpeta_Graficos As String = "@\Plus\"
        ' The profile number is field 1 read as a string and converted to Decimal, so a
        ' non-numeric value raises an exception here and the fill stops.
        perfil.Perfil = CType(fats.CampoString(1, 3), Decimal)
        perfil.Linea = linea
        perfil.Cod_Articulo = fats.CampoCodigo(2, 0)
        perfil.Posicion_Pantalla = posicion
        perfil.Descripcion = fats.CampoString(3, 0)
        perfil.Cod_Depto_Venta = fats.CampoCodigo(4, 0)
        Dim Nombre As String
        Try
            Nombre = My.Computer.FileSystem.GetName(fats.CampoString(15, 0))
            If Nombre <> "" Then Nombre = Carpeta_Graficos & Nombre
        Catch ex As Exception
            Nombre = ""
        End Try
        perfil.Ruta_Grafico = Nombre

        perfil.Descripcion_Abreviada = fats.CampoString(5, 0)
        perfil.Descripcion_Ticket = fats.CampoString(11, 0)
        perfil.Descripcion_Display = fats.CampoString(12, 0)
        perfil.Descripcion_Graf_Lin_1 = fats.CampoString(18, 0)
        perfil.Descripcion_Graf_Lin_2 = fats.CampoString(19, 0)
        ' The background and text colours are fixed constants and are not read from the FATS row.
        perfil.Color_Fondo = 43520
        perfil.Color_Letra = 16777215
        perfil.Cod_Iva_Venta = fats.CampoCodigo(14, 0)
        ' The decimal is turned into text and every '0' character is removed. For example, 102
        ' becomes "12" and 0 becomes "".
        perfil.Impresoras_Aux = fats.CampoDecimal(96, 0).ToString.Replace("0", "")
        perfil.Vendible = fats.CampoLogico(39)
        perfil.Descripcion_Libre = fats.CampoLogico(97)
        perfil.Es_Peso = fats.CampoLogico(31)
        perfil.Confimacion_Precio = False
        perfil.Comisionable = fats.CampoLogico(40)
        perfil.Articulo_Dos_Por_Uno = fats.CampoLogico(13)
        perfil.No_Imprimir_Ticket_Si_Valor_Cero = False
        ' The source flag is inverted: field 86 set means price by size/colour is not applied.
        perfil.Aplicar_Precio_PorTyc = Not fats.CampoLogico(86)
        perfil.No_Avisar_Si_Precio_O_Unid_Cero = False
        perfil.Avisar_Modif_Precio_Peso = False

        ' The five price levels come from consecutive fields 6 to 10, and their commissions from
        ' fields 41 to 45 below.
        perfil.PVP1 = fats.CampoDecimal(6, 0)
        perfil.PVP2 = fats.CampoDecimal(7, 0)
        perfil.PVP3 = fats.CampoDecimal(8, 0)
        perfil.PVP4 = fats.CampoDecimal(9, 0)
        perfil.PVP5 = fats.CampoDecimal(10, 0)

        perfil.Dto1 = fats.CampoDecimal(34, 0)

        perfil.Comision1 = fats.CampoDecimal(41, 0)
        perfil.Comision2 = fats.CampoDecimal(42, 0)
        perfil.Comision3 = fats.CampoDecimal(43, 0)
        perfil.Comision4 = fats.CampoDecimal(44, 0)
        perfil.Comision5 = fats.CampoDecimal(45, 0)

        ' Only proportions 2 and 3 are taken from the source, and proportions 4 to 9 are cleared.
        ' Proportion 2 uses fields 49 (active), 50 (description), 51 to 55 (PVP1 to PVP5) and 56
        ' (quantity), and proportion 3 uses the same layout shifted by 8, that is, fields 57 to
        ' 64.
        perfil.Descripcion_Proporcion_1 = ""
        perfil.Descripcion_Proporcion_2 = fats.CampoString(50, 0)
        perfil.Descripcion_Proporcion_3 = fats.CampoString(58, 0)
        perfil.Descripcion_Proporcion_4 = ""
        perfil.Descripcion_Proporcion_5 = ""
        perfil.Descripcion_Proporcion_6 = ""
        perfil.Descripcion_Proporcion_7 = ""
        perfil.Descripcion_Proporcion_8 = ""
        perfil.Descripcion_Proporcion_9 = ""

        perfil.Activar_Proporcion_2 = fats.CampoLogico(49)
        perfil.Activar_Proporcion_3 = fats.CampoLogico(57)
        perfil.Activar_Proporcion_4 = False
        perfil.Activar_Proporcion_5 = False
        perfil.Activar_Proporcion_6 = False
        perfil.Activar_Proporcion_7 = False
        perfil.Activar_Proporcion_8 = False
        perfil.Activar_Proporcion_9 = False

        perfil.Cantidad_Descontar_Proporcion_2 = fats.CampoDecimal(56, 0)
        perfil.Cantidad_Descontar_Proporcion_3 = fats.CampoDecimal(64, 0)
        perfil.Cantidad_Descontar_Proporcion_4 = 0
        perfil.Cantidad_Descontar_Proporcion_5 = 0
        perfil.Cantidad_Descontar_Proporcion_6 = 0
        perfil.Cantidad_Descontar_Proporcion_7 = 0
        perfil.Cantidad_Descontar_Proporcion_8 = 0
        perfil.Cantidad_Descontar_Proporcion_9 = 0

        perfil.PVP1_Proporcion_2 = fats.CampoDecimal(51, 0)
        perfil.PVP1_Proporcion_3 = fats.CampoDecimal(59, 0)
        perfil.PVP1_Proporcion_4 = 0
        perfil.PVP1_Proporcion_5 = 0
        perfil.PVP1_Proporcion_6 = 0
        perfil.PVP1_Proporcion_7 = 0
        perfil.PVP1_Proporcion_8 = 0
        perfil.PVP1_Proporcion_9 = 0

        perfil.PVP2_Proporcion_2 = fats.CampoDecimal(52, 0)
        perfil.PVP2_Proporcion_3 = fats.CampoDecimal(60, 0)
        perfil.PVP2_Proporcion_4 = 0
        perfil.PVP2_Proporcion_5 = 0
        perfil.PVP2_Proporcion_6 = 0
        perfil.PVP2_Proporcion_7 = 0
        perfil.PVP2_Proporcion_8 = 0
        perfil.PVP2_Proporcion_9 = 0

        perfil.PVP3_Proporcion_2 = fats.CampoDecimal(53, 0)
        perfil.PVP3_Proporcion_3 = fats.CampoDecimal(61, 0)
        perfil.PVP3_Proporcion_4 = 0
        perfil.PVP3_Proporcion_5 = 0
        perfil.PVP3_Proporcion_6 = 0
        perfil.PVP3_Proporcion_7 = 0
        perfil.PVP3_Proporcion_8 = 0
        perfil.PVP3_Proporcion_9 = 0

        perfil.PVP4_Proporcion_2 = fats.CampoDecimal(54, 0)
        perfil.PVP4_Proporcion_3 = fats.CampoDecimal(62, 0)
        perfil.PVP4_Proporcion_4 = 0
        perfil.PVP4_Proporcion_5 = 0
        perfil.PVP4_Proporcion_6 = 0
        perfil.PVP4_Proporcion_7 = 0
        perfil.PVP4_Proporcion_8 = 0
        perfil.PVP4_Proporcion_9 = 0

        perfil.PVP5_Proporcion_2 = fats.CampoDecimal(55, 0)
        perfil.PVP5_Proporcion_3 = fats.CampoDecimal(63, 0)
        perfil.PVP5_Proporcion_4 = 0
        perfil.PVP5_Proporcion_5 = 0
        perfil.PVP5_Proporcion_6 = 0
        perfil.PVP5_Proporcion_7 = 0
        perfil.PVP5_Proporcion_8 = 0
        perfil.PVP5_Proporcion_9 = 0

        perfil.Cod_Perfil_Comentario = 1
        perfil.Activar_Coment_Auto = fats.CampoLogico(85)

        'COMBINADOS

        perfil.Combinable = fats.CampoLogico(30)
        ' Base combination prices come from fields 20 to 24 and auxiliary ones from fields 25 to
        ' 29, one per price level.
        perfil.Precio_Base_Combinado_1 = fats.CampoDecimal(20, 0)
        perfil.Precio_Base_Combinado_2 = fats.CampoDecimal(21, 0)
        perfil.Precio_Base_Combinado_3 = fats.CampoDecimal(22, 0)
        perfil.Precio_Base_Combinado_4 = fats.CampoDecimal(23, 0)
        perfil.Precio_Base_Combinado_5 = fats.CampoDecimal(24, 0)
        perfil.Precio_Aux_Combinado_1 = fats.CampoDecimal(25, 0)
        perfil.Precio_Aux_Combinado_2 = fats.CampoDecimal(26, 0)
        perfil.Precio_Aux_Combinado_3 = fats.CampoDecimal(27, 0)
        perfil.Precio_Aux_Combinado_4 = fats.CampoDecimal(28, 0)
        perfil.Precio_Aux_Combinado_5 = fats.CampoDecimal(29, 0)
        perfil.Activar_Siempre_Combinado = False
        perfil.Obligatoriedad_Combinado = 2 ' pop
        perfil.Tipo_Asociacion_Combinado = fats.CampoDecimal(87, 0)
        perfil.Depto_Asoc_Combinado = fats.CampoCodigo(88, 0)
        perfil.Maxipantalla_Asoc_Combinado = fats.CampoCodigo(98, 0)


        'PUNTOS
        perfil.Articulo_Con_Puntos = fats.CampoLogico(91)
        ' Only the per-article point fields (91 to 94) are read, and the amount-based point rules
        ' are set to 0.
        perfil.Puntos_Extras = fats.CampoDecimal(92, 0)
        perfil.Puntos_Por_Cada_X_Importe = 0
        perfil.Puntos_Regalar_Y_Puntos = 0
        perfil.Articulo_Regalo = fats.CampoLogico(93)
        perfil.Puntos_Necesarios_Art_Regalo = fats.CampoDecimal(94, 0)
        perfil.Precio_Modificable = fats.CampoLogico(100)

        'SUGERENCIAS
        perfil.CodigoAsocSugerencias = 0

        ' The product/service type and the forced VAT regime are fixed values for every imported
        ' profile.
        perfil.Producto_Servicio = 1
        perfil.RegimenIvaForzado = -1

        'DESCRIP COMB Y DESCRIP EN COCINA
        perfil.Descripcion_Cocina = fats.CampoString(3, 0)
        perfil.Descripcion_Graf_Lin_3 = ""
        ' The combination description reuses field 5, the same field as Descripcion_Abreviada,
        ' just as the kitchen description above reuses field 3 from Descripcion.
        perfil.Descripcion_Combinado = fats.CampoString(5, 0)

        'PLU automáticos  (por compra)
        perfil.PLU_Descontar_Proporcion_2 = 0
        ' Automatic PLUs for proportions 2 to 9 are all cleared, including proportions 2 and 3,
        ' whose other values were read from the source.
        perfil.PLU_Descontar_Proporcion_3 = 0
        perfil.PLU_Descontar_Proporcion_4 = 0
        perfil.PLU_Descontar_Proporcion_5 = 0
        perfil.PLU_Descontar_Proporcion_6 = 0
        perfil.PLU_Descontar_Proporcion_7 = 0
        perfil.PLU_Descontar_Proporcion_8 = 0
        perfil.PLU_Descontar_Proporcion_9 = 0

        'OFERTAS
        perfil.SDO_Por_Cada_Unidad = 0
        perfil.SDO_Aplicar_x_Unidades = 0
        perfil.SDO_Tipo_Aplicar = 0
        perfil.SDO_Plu_Aplicar = 0
        perfil.SDO_Depar_Aplicar = 0
        perfil.SDO_Tipo_Precio_Aplicar = 0
        perfil.SDO_Desc_Texto_Oferta = ""

        perfil.Activar_Coste_Manual_En_Ventas = False
        perfil.Coste_Manual = 0
        ' Both offer dates are set to zSQL.FechaMinima and every offer field below is reset. Any
        ' offer data already on the profile row is overwritten, not kept.
        perfil.Fecha_Inicial_Oferta = zSQL.FechaMinima()
        perfil.Fecha_Final_Oferta = zSQL.FechaMinima()
        perfil.Tipo_Oferta_Activa = 0
        perfil.Oferta1_Precio = 0
        perfil.Oferta1_Dto = 0
        perfil.Oferta2_Cada_x_Uds = 0
        perfil.Oferta2_x_Uds_Regalo = 0
        perfil.Oferta2_Plu_Regalo = 0
        perfil.Oferta2_Dep_Regalo = 0
        perfil.Oferta2_Descrip_Regalo = ""
        perfil.Oferta3_Primeras_x_Uds = 0
        perfil.Oferta3_TipoPrecio_Primeras = 0
        perfil.Oferta3_Precio_Primeras = 0
        perfil.Oferta3_Siguientes_x_Uds = 0
        perfil.Oferta3_Precio_Siguientes = 0
        perfil.Oferta4_Cada_x_Uds = 0
        perfil.Oferta4_Precio = 0
        perfil.Oferta5_Desde_x_Uds_1 = 0
        perfil.Oferta5_Hasta_x_Uds_1 = 0
        perfil.Oferta5_Precio_1 = 0
        perfil.Oferta5_Descuento_1 = 0
        perfil.Oferta5_Desde_x_Uds_2 = 0
        perfil.Oferta5_Hasta_x_Uds_2 = 0
        perfil.Oferta5_Precio_2 = 0
        perfil.Oferta5_Descuento_2 = 0
        perfil.Oferta5_Desde_x_Uds_3 = 0
        perfil.Oferta5_Hasta_x_Uds_3 = 0
        perfil.Oferta5_Precio_3 = 0
        perfil.Oferta5_Descuento_3 = 0
        perfil.Oferta5_Desde_x_Uds_4 = 0
        perfil.Oferta5_Hasta_x_Uds_4 = 0
        perfil.Oferta5_Precio_4 = 0
        perfil.Oferta5_Descuento_4 = 0

    End Sub

End Class
