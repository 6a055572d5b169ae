' Imports legacy salon tables into the salon model and maps a legacy article row onto an article
' profile row. ImportSalons loads the turnos and three legacy tables up front. It cuts the plus
' tables' C1 keys to two characters so they can be matched to a salon. For each salon row it fills
' one SalonLookup with master data, one price row per turno and the matching plus and pax rows,
' then saves it and retries once if the tables overlap another salon. Salon 99 is created only
' when the source has none. FillArticleProfile only sets columns on a profile row the caller
' passes in.
Imports CapaDatos
Imports CapaUtil

Partial Public Class ArticleImporter3

    ''' <summary>
    ''' Returns "" on success. Returns a message when a legacy table fails to load or the generic
    ''' salon cannot be saved. Failures of individual salons are only written with WriteLog and do not
    ''' stop the import.
    ''' </summary>
    Public Function ImportSalons() As String
        Dim adapter As New zTableAdapter
        Dim turnos As New DsTurnos.TurnosDataTable
        Dim turno As DsTurnos.TurnosRow

        Dim salonesTable As New Data.DataTable
        Dim plusAperturaTable As New Data.DataTable
        Dim plusPaxTable As New Data.DataTable
        Dim salonRow, plusRow, paxRow As Data.DataRow

        Dim fats As New CapaUtil.DatarowFATS
        ' A single SalonLookup is reused for every salon: each salon begins with Nuevo and ends
        ' with Grabar, so its master data and all three line tables must be filled between those
        ' two calls.
        Dim salones As New SalonLookup(True, True, True, False, False)

        ' Turnos are read once and shared by every salon; with no turnos, no salon gets price
        ' rows, but salons are still saved.
        adapter.Fill(turnos, "Codigo,Descripcion", "Turnos", "", "", False, True, "")

        _progressCallback?.Invoke("Importando Tablas de Salones...")
        ' If any of the three loads returns Nothing, the import stops here, before any salon is
        ' written.
        salonesTable = LoadFatsTable(59, 1, 26)
        plusAperturaTable = LoadFatsTable(5, 1, 5)
        plusPaxTable = LoadFatsTable(6, 1, 5)
        If salonesTable Is Nothing OrElse plusAperturaTable Is Nothing OrElse plusPaxTable Is Nothing Then
            Return "Error cargando información FATS de Salones"
        End If
        ' Keeps only the first two characters of C1 in both plus tables, so the later
        ' Select("C1='...'") matches them against the salon's field 1, e.g. a C1 of "0107" becomes
        ' "01" and then matches the salon whose field 1 reads "01".
        For Each plusRow In plusAperturaTable.Select
            plusRow("C1") = plusRow("C1").ToString.Substring(0, 2)
        Next
        For Each paxRow In plusPaxTable.Select
            paxRow("C1") = paxRow("C1").ToString.Substring(0, 2)
        Next

        WriteLog("--- SALONES ---", 1)
        ' Salons are processed one at a time, and a failure in one only writes a log entry, so
        ' later salons are still imported.
        For Each salonRow In salonesTable.Select
            ' Binds the shared fats reader to this salon row; every Campo* call until the next
            ' Enlazar reads from it.
            fats.Enlazar(salonRow)
            _progressCallback?.Invoke("Importando Salon " & fats.CampoCodigo(1) & "...")

            'GENERO LOS DATOS MAESTROS DEL SALON
            salones.Nuevo(fats.CampoCodigo(1))
            ' Table range comes from fields 5 and 6 and the guest prompt from field 26; the range
            ' may be reset to 0–0 on save if it overlaps another salon.
            With salones.DatosSalon
                .Descripcion = fats.CampoString(2)
                .Mesa_Inicial = fats.CampoDecimal(5)
                .Mesa_Final = fats.CampoDecimal(6)
                .Pedir_Comensales = fats.CampoDecimal(26)
                .Obligatorio_EntrarComensales = False
            End With
            'GENERO LAS RELACIONES PRECIO TURNO
            Dim priceCount As Integer = 0
            Dim priceRow As DsSalones.SalonesTipoPrecioRow
            _progressCallback?.Invoke("Importando Precios Salon " & fats.CampoCodigo(1) & "...")
            ' Builds one price row per turno, and every row gets the same price type (field 4) and
            ' happy-hour flag (field 16) from the salon, e.g. three turnos give three identical
            ' rows differing only in Turno.
            For Each turno In turnos.Select
                priceRow = salones.Lin(1).NewRow
                priceRow.Codigo = fats.CampoCodigo(1)
                priceCount += 1
                priceRow.Turno = turno.Codigo
                priceRow.Tipo_Precio = fats.CampoDecimal(4)
                priceRow.Hora_Feliz = fats.CampoLogico(16)
                ' A row with errors is logged and left out instead of being added, so one bad row
                ' does not stop the salon from being saved.
                If Not priceRow.HasErrors Then
                    salones.Lin(1).Rows.Add(priceRow)
                Else
                    WriteLog("Error generando precios por turno en Salon", 2)
                End If
            Next
            'GRABO LAS RELACIONES PLUS APERTURA
            _progressCallback?.Invoke("Importando PLUS Apertura Salon " & fats.CampoCodigo(1) & "...")
            Dim plusCount As Integer = 0
            Dim iPlusApertura As DsSalones.SalonesPlusAperturaRow
            ' Inside this loop fats is rebound to each matched plus row, so after it, field 1 is
            ' read from the last matched row, whose C1 was selected by this salon's code, not from
            ' the salon row.
            For Each plusRow In plusAperturaTable.Select("C1='" & fats.CampoString(1) & "'")
                fats.Enlazar(plusRow)
                iPlusApertura = salones.Lin(2).NewRow
                iPlusApertura.Codigo = fats.CampoCodigo(1)
                plusCount += 1
                iPlusApertura.Articulo = fats.CampoCodigo(2)
                iPlusApertura.Unidades = fats.CampoDecimal(4)
                iPlusApertura.Precio = fats.CampoDecimal(5)
                iPlusApertura.Aplicar_Precio_Turno = False
                ' Rows with errors are skipped with a level-1 log naming the article from field 2;
                ' the salon itself is still saved.
                If Not iPlusApertura.HasErrors Then
                    salones.Lin(2).Rows.Add(iPlusApertura)
                Else
                    WriteLog("Articulo " & fats.CampoCodigo(2) & " inexistente, se omitirá su importación", 1)
                End If
            Next

            'GRABO LAS RELACIONES PLUS x PAX APERTURA
            _progressCallback?.Invoke("Importando PLUS x PAX Apertura Salon " & fats.CampoCodigo(1) & "...")
            Dim iPlusPaxApertura As DsSalones.SalonesAperturaPaxRow
            Dim paxCount As Integer = 0
            ' The filter uses fats.CampoString(1), which here may come from the last plus row
            ' bound above; that row's C1 was matched to this salon's code in the same way.
            For Each paxRow In plusPaxTable.Select("C1='" & fats.CampoString(1) & "'")
                fats.Enlazar(paxRow)
                iPlusPaxApertura = salones.Lin(3).NewRow
                iPlusPaxApertura.Codigo = fats.CampoCodigo(1)
                paxCount += 1
                iPlusPaxApertura.Articulo = fats.CampoCodigo(2)
                iPlusPaxApertura.Unidades = fats.CampoDecimal(4)
                iPlusPaxApertura.Precio = fats.CampoDecimal(5)
                iPlusPaxApertura.Aplicar_Precio_Turno = False
                If Not iPlusPaxApertura.HasErrors Then
                    salones.Lin(3).Rows.Add(iPlusPaxApertura)
                Else
                    WriteLog("Articulo " & fats.CampoCodigo(2) & " inexistente, se omitirá su importación", 1)
                End If
            Next
            'GRABO ANTES DE DETECTAR ERRORES EN RELACIONES POSTERIORES
            salones.DatosSalon.Recargo = 0
            salones.DatosSalon.Usar_Solo_Mesas_Rango = False
            salones.DatosSalon.Entrada_Por_Neveles = False
            salones.DatosSalon.Visualizacion_Por_Niveles = False
            ' Fixed defaults for surcharge and level options are set just before saving, because
            ' the legacy table supplies no value for them.
            If Not salones.Grabar(False, True, True, True) Then
                ' Only an overlap with another salon's table range gets a retry; any other save
                ' failure is logged and the salon is skipped.
                If Not salones.CadenaExcepcion.Contains("SOLAPAMIENTO CON OTROS SALONES") Then
                    WriteLog("Salon " & fats.CampoCodigo(1) & " no generado." & salones.CadenaExcepcion, 2)
                Else
                    WriteLog("Solapamiento en el salon " & fats.CampoCodigo(1) & " rango cambiado a Mesa Inicial 0, Mesa Final 0", 1)
                    ' Clears the table range to 0–0 so the overlap check no longer applies, then
                    ' saves a second time; if this save also fails, the failure is only logged.
                    salones.DatosSalon.Mesa_Inicial = 0
                    salones.DatosSalon.Mesa_Final = 0
                    If Not salones.Grabar(False, True, True, True) Then
                        WriteLog("Salon " & fats.CampoCodigo(1) & " no generado." & salones.CadenaExcepcion, 2)
                    End If
                End If
            End If
        Next

        ' Salon 99 is added only when the source has no row with C1=99, so a source row with that
        ' code is never replaced.
        If salonesTable.Select("C1=99").Length <= 0 Then
            _progressCallback?.Invoke("Importando Salon Genérico ...")
            'Salón Genérico
            salones.Nuevo(99)
            With salones.DatosSalon
                .Descripcion = "Genérico"
                .Mesa_Inicial = 0
                .Mesa_Final = 0
                .Pedir_Comensales = 1
                .Obligatorio_EntrarComensales = False
                .Recargo = 0
                .Usar_Solo_Mesas_Rango = False
                .Entrada_Por_Neveles = False
                .Visualizacion_Por_Niveles = False
            End With
            ' Unlike the salons in the loop, a failure here ends the import and returns the save's
            ' exception text to the caller.
            If Not salones.Grabar(False, True, True, True) Then
                Return salones.CadenaExcepcion
            End If
        End If

        Return ""

    End Function

    ''' <summary>
    ''' Copies one legacy article row, already bound to fats, into the given profile row, setting
    ''' each column; lineNumber and screenPosition come from the caller, and the row is not added to
    ''' any table here.
    ''' </summary>
    Private Sub FillArticleProfile(
                     lineNumber As Decimal, screenPosition As Decimal,
                     fats As CapaUtil.DatarowFATS,
                     ByRef perfil As DsPerfilesArticulos.Articulos_PerfilRow
                     )

        Dim graphicsFolder As String = "@\Plus\"
        ' Profile number is the text of field 1 read with 3 as the second argument to CampoString;
        ' Decimal.Parse throws if that text is not numeric, and nothing here catches it.
        perfil.Perfil = Decimal.Parse(fats.CampoString(1, 3))
        perfil.Linea = lineNumber
        perfil.Cod_Articulo = fats.CampoCodigo(2)
        perfil.Posicion_Pantalla = screenPosition
        perfil.Descripcion = fats.CampoString(3)
        perfil.Cod_Depto_Venta = fats.CampoCodigo(4)
        Dim graphicPath As String
        Try
            ' Keeps only the file name of field 15 and puts it under "@\Plus\", e.g.
            ' "C:\img\cafe.bmp" becomes "@\Plus\cafe.bmp"; an empty name stays "", and a path that
            ' GetName cannot handle gives "".
            graphicPath = My.Computer.FileSystem.GetName(fats.CampoString(15))
            If graphicPath <> "" Then
                graphicPath = graphicsFolder & graphicPath
            End If
        Catch ex As Exception
            graphicPath = ""
        End Try
        perfil.Ruta_Grafico = graphicPath


        perfil.Descripcion_Abreviada = fats.CampoString(5)
        perfil.Descripcion_Ticket = fats.CampoString(11)
        perfil.Descripcion_Display = fats.CampoString(12)
        perfil.Descripcion_Graf_Lin_1 = fats.CampoString(18)
        perfil.Descripcion_Graf_Lin_2 = fats.CampoString(19)
        perfil.Color_Fondo = fats.CampoDecimal(102)
        perfil.Color_Letra = fats.CampoDecimal(103)
        perfil.Cod_Iva_Venta = fats.CampoCodigo(14)

        ' Removes every "0" character from the number's text, so 0 becomes "" and 130 becomes
        ' "13".
        perfil.Impresoras_Aux = fats.CampoDecimal(96).ToString.Replace("0", "") 'ES FATS, ZERO ES IGUAL A NADA
        perfil.Vendible = fats.CampoLogico(39)
        perfil.Descripcion_Libre = fats.CampoLogico(97)
        perfil.Es_Peso = fats.CampoLogico(31)
        perfil.Confimacion_Precio = fats.CampoLogico(169)
        perfil.Comisionable = fats.CampoLogico(40)
        perfil.Articulo_Dos_Por_Uno = fats.CampoLogico(13)
        perfil.No_Imprimir_Ticket_Si_Valor_Cero = fats.CampoLogico(104)
        perfil.No_Avisar_Si_Precio_O_Unid_Cero = fats.CampoLogico(32)
        perfil.Avisar_Modif_Precio_Peso = fats.CampoLogico(172)

        perfil.PVP1 = fats.CampoDecimal(6)
        perfil.PVP2 = fats.CampoDecimal(7)
        perfil.PVP3 = fats.CampoDecimal(8)
        perfil.PVP4 = fats.CampoDecimal(9)
        perfil.PVP5 = fats.CampoDecimal(10)
        perfil.Dto1 = fats.CampoDecimal(34)
        perfil.Dto2 = fats.CampoDecimal(35)
        perfil.Dto3 = fats.CampoDecimal(36)
        perfil.Dto4 = fats.CampoDecimal(37)
        perfil.Dto5 = fats.CampoDecimal(38)
        perfil.Comision1 = fats.CampoDecimal(41)
        perfil.Comision2 = fats.CampoDecimal(42)
        perfil.Comision3 = fats.CampoDecimal(43)
        perfil.Comision4 = fats.CampoDecimal(44)
        perfil.Comision5 = fats.CampoDecimal(45)

        ' Proportion fields follow a stride of 8: for proportions 2–3 the base is 49 and 57, for
        ' 4–9 it is 106 to 146. Activar is at base, description at base+1, PVP1–PVP5 at base+2 to
        ' base+6 and quantity at base+7. Proportion 1's description is field 154.
        perfil.Descripcion_Proporcion_1 = fats.CampoString(154)
        perfil.Descripcion_Proporcion_2 = fats.CampoString(50)
        perfil.Descripcion_Proporcion_3 = fats.CampoString(58)
        perfil.Descripcion_Proporcion_4 = fats.CampoString(107)
        perfil.Descripcion_Proporcion_5 = fats.CampoString(115)
        perfil.Descripcion_Proporcion_6 = fats.CampoString(123)
        perfil.Descripcion_Proporcion_7 = fats.CampoString(131)
        perfil.Descripcion_Proporcion_8 = fats.CampoString(139)
        perfil.Descripcion_Proporcion_9 = fats.CampoString(147)

        perfil.Activar_Proporcion_2 = fats.CampoLogico(49)
        perfil.Activar_Proporcion_3 = fats.CampoLogico(57)
        perfil.Activar_Proporcion_4 = fats.CampoLogico(106)
        perfil.Activar_Proporcion_5 = fats.CampoLogico(114)
        perfil.Activar_Proporcion_6 = fats.CampoLogico(122)
        perfil.Activar_Proporcion_7 = fats.CampoLogico(130)
        perfil.Activar_Proporcion_8 = fats.CampoLogico(138)
        perfil.Activar_Proporcion_9 = fats.CampoLogico(146)

        perfil.Cantidad_Descontar_Proporcion_2 = fats.CampoDecimal(56)
        perfil.Cantidad_Descontar_Proporcion_3 = fats.CampoDecimal(64)
        perfil.Cantidad_Descontar_Proporcion_4 = fats.CampoDecimal(113)
        perfil.Cantidad_Descontar_Proporcion_5 = fats.CampoDecimal(121)
        perfil.Cantidad_Descontar_Proporcion_6 = fats.CampoDecimal(129)
        perfil.Cantidad_Descontar_Proporcion_7 = fats.CampoDecimal(137)
        perfil.Cantidad_Descontar_Proporcion_8 = fats.CampoDecimal(145)
        perfil.Cantidad_Descontar_Proporcion_9 = fats.CampoDecimal(153)

        perfil.PVP1_Proporcion_2 = fats.CampoDecimal(51)
        perfil.PVP1_Proporcion_3 = fats.CampoDecimal(59)
        perfil.PVP1_Proporcion_4 = fats.CampoDecimal(108)
        perfil.PVP1_Proporcion_5 = fats.CampoDecimal(116)
        perfil.PVP1_Proporcion_6 = fats.CampoDecimal(124)
        perfil.PVP1_Proporcion_7 = fats.CampoDecimal(132)
        perfil.PVP1_Proporcion_8 = fats.CampoDecimal(140)
        perfil.PVP1_Proporcion_9 = fats.CampoDecimal(148)

        perfil.PVP2_Proporcion_2 = fats.CampoDecimal(52)
        perfil.PVP2_Proporcion_3 = fats.CampoDecimal(60)
        perfil.PVP2_Proporcion_4 = fats.CampoDecimal(109)
        perfil.PVP2_Proporcion_5 = fats.CampoDecimal(117)
        perfil.PVP2_Proporcion_6 = fats.CampoDecimal(125)
        perfil.PVP2_Proporcion_7 = fats.CampoDecimal(133)
        perfil.PVP2_Proporcion_8 = fats.CampoDecimal(141)
        perfil.PVP2_Proporcion_9 = fats.CampoDecimal(149)

        perfil.PVP3_Proporcion_2 = fats.CampoDecimal(53)
        perfil.PVP3_Proporcion_3 = fats.CampoDecimal(61)
        perfil.PVP3_Proporcion_4 = fats.CampoDecimal(110)
        perfil.PVP3_Proporcion_5 = fats.CampoDecimal(118)
        perfil.PVP3_Proporcion_6 = fats.CampoDecimal(126)
        perfil.PVP3_Proporcion_7 = fats.CampoDecimal(134)
        perfil.PVP3_Proporcion_8 = fats.CampoDecimal(142)
        perfil.PVP3_Proporcion_9 = fats.CampoDecimal(150)

        perfil.PVP4_Proporcion_2 = fats.CampoDecimal(54)
        perfil.PVP4_Proporcion_3 = fats.CampoDecimal(62)
        perfil.PVP4_Proporcion_4 = fats.CampoDecimal(111)
        perfil.PVP4_Proporcion_5 = fats.CampoDecimal(119)
        perfil.PVP4_Proporcion_6 = fats.CampoDecimal(127)
        perfil.PVP4_Proporcion_7 = fats.CampoDecimal(135)
        perfil.PVP4_Proporcion_8 = fats.CampoDecimal(143)
        perfil.PVP4_Proporcion_9 = fats.CampoDecimal(151)

        perfil.PVP5_Proporcion_2 = fats.CampoDecimal(55)
        perfil.PVP5_Proporcion_3 = fats.CampoDecimal(63)
        perfil.PVP5_Proporcion_4 = fats.CampoDecimal(112)
        perfil.PVP5_Proporcion_5 = fats.CampoDecimal(120)
        perfil.PVP5_Proporcion_6 = fats.CampoDecimal(128)
        perfil.PVP5_Proporcion_7 = fats.CampoDecimal(136)
        perfil.PVP5_Proporcion_8 = fats.CampoDecimal(144)
        perfil.PVP5_Proporcion_9 = fats.CampoDecimal(152)

        perfil.Cod_Perfil_Comentario = 1
        perfil.Activar_Coment_Auto = fats.CampoLogico(85)
        perfil.Combinable = fats.CampoLogico(30)
        ' Base combined prices come from fields 20–24 and auxiliary ones from 25–29, one per price
        ' level 1–5.
        perfil.Precio_Base_Combinado_1 = fats.CampoDecimal(20)
        perfil.Precio_Base_Combinado_2 = fats.CampoDecimal(21)
        perfil.Precio_Base_Combinado_3 = fats.CampoDecimal(22)
        perfil.Precio_Base_Combinado_4 = fats.CampoDecimal(23)
        perfil.Precio_Base_Combinado_5 = fats.CampoDecimal(24)

        perfil.Precio_Aux_Combinado_1 = fats.CampoDecimal(25)
        perfil.Precio_Aux_Combinado_2 = fats.CampoDecimal(26)
        perfil.Precio_Aux_Combinado_3 = fats.CampoDecimal(27)
        perfil.Precio_Aux_Combinado_4 = fats.CampoDecimal(28)
        perfil.Precio_Aux_Combinado_5 = fats.CampoDecimal(29)

        perfil.Activar_Siempre_Combinado = fats.CampoLogico(105)
        perfil.Obligatoriedad_Combinado = fats.CampoDecimal(101)
        perfil.Tipo_Asociacion_Combinado = fats.CampoDecimal(87)
        perfil.Depto_Asoc_Combinado = fats.CampoCodigo(88)
        perfil.Maxipantalla_Asoc_Combinado = fats.CampoCodigo(98)
        perfil.Articulo_Con_Puntos = fats.CampoLogico(91)
        perfil.Puntos_Extras = fats.CampoDecimal(92)
        perfil.Puntos_Por_Cada_X_Importe = fats.CampoDecimal(170)
        perfil.Puntos_Regalar_Y_Puntos = fats.CampoDecimal(171)
        perfil.Articulo_Regalo = fats.CampoLogico(93)
        perfil.Puntos_Necesarios_Art_Regalo = fats.CampoDecimal(94)
        perfil.Precio_Modificable = fats.CampoLogico(100)

        ' These columns get fixed values rather than fields from the row: no suggestions link,
        ' RegimenIvaForzado -1 and product type 1.
        perfil.CodigoAsocSugerencias = 0
        perfil.RegimenIvaForzado = -1
        perfil.Producto_Servicio = 1 ' 1 = Producto, 2 = Servicio

        ' Kitchen text reuses the main description (field 3), just as the combined description
        ' below reuses the abbreviated one (field 5).
        perfil.Descripcion_Cocina = fats.CampoString(3)
        perfil.Descripcion_Graf_Lin_3 = ""
        ' Every remaining column below gets an explicit zero, empty string or
        ' zSQL.FechaMinima, so an imported profile starts with no offers and no manual cost.
        perfil.PLU_Descontar_Proporcion_2 = 0
        perfil.PLU_Descontar_Proporcion_3 = 0
        perfil.PLU_Descontar_Proporcion_4 = 0
        perfil.PLU_Descontar_Proporcion_5 = 0
        perfil.PLU_Descontar_Proporcion_6 = 0
        perfil.PLU_Descontar_Proporcion_7 = 0
        perfil.PLU_Descontar_Proporcion_8 = 0
        perfil.PLU_Descontar_Proporcion_9 = 0
        perfil.Descripcion_Combinado = fats.CampoString(5)
        perfil.SDO_Por_Cada_Unidad = 0
        perfil.SDO_Aplicar_x_Unidades = 0
        perfil.SDO_Tipo_Aplicar = 0
        perfil.SDO_Plu_Aplicar = 0
        perfil.SDO_Depar_Aplicar = 0
        perfil.SDO_Tipo_Precio_Aplicar = 0
        perfil.SDO_Desc_Texto_Oferta = ""
        perfil.Activar_Coste_Manual_En_Ventas = False
        perfil.Coste_Manual = 0
        perfil.Fecha_Inicial_Oferta = zSQL.FechaMinima
        perfil.Fecha_Final_Oferta = zSQL.FechaMinima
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
