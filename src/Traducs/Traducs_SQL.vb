''' <summary>
''' Maps SQL column names to translated display captions, and rewrites comma-separated column lists
''' so each known column gets an AS [caption] alias. All captions live in one dictionary keyed by an
''' upper-cased "[table].[column]" string. InicializaTraducsSQL fills it lazily the first time
''' SQL_TraducCols runs. SQL_AddCol writes entries, and SQL_GetCol reads them, falling back from a
''' table-specific key to the table-less one. LiberarTraducsSQL empties the dictionary and clears
''' the flag so the next SQL_TraducCols call rebuilds it. CadenaIva must be set before that build,
''' because two captions copy its value at build time.
''' </summary>
Public Module Traducs_SQL
    ''' <summary>
    ''' Used as the caption of Iva and inserted into the IVA_Exento caption; it is read only while
    ''' the dictionary is built, so later changes show only after LiberarTraducsSQL and a rebuild.
    ''' </summary>
    Public CadenaIva As String

    ''' <summary>
    ''' Keys are "[TABLE].[COLUMN]" in upper case, with an empty table part for captions valid on
    ''' any table, e.g. "[].[CODIGO]".
    ''' </summary>
    Private TraducsSql As New Dictionary(Of String, String)
    ''' <summary>
    ''' Becomes True when InicializaTraducsSQL starts and returns to False only through
    ''' LiberarTraducsSQL.
    ''' </summary>
    Private TraducsSqlInicializados As Boolean

    ''' <summary>
    ''' Registers a caption valid for any table, stored under the "[].[COLUMN]" key.
    ''' </summary>
    Public Sub SQL_AddCol(ByVal Columna As String, ByVal Descripcion As String)
        SQL_AddCol("", Columna, Descripcion)
    End Sub

    Public Sub SQL_AddCol(ByVal Tabla As String, ByVal Columna As String, ByVal Descripcion As String)
        Dim Key As String = String.Format("[{0}].[{1}]", Tabla, Columna).ToUpper()
        ' First registration wins: a repeated key is ignored rather than overwritten, so
        ' Dictionary.Add is never reached for a duplicate.
        If TraducsSql.ContainsKey(Key) Then
            Exit Sub
        End If
        ' The stored caption is the description after passing through Traducs.PrimeraEnMayusculas.
        TraducsSql.Add(Key, Traducs.PrimeraEnMayusculas(Descripcion))
    End Sub

    Public Function SQL_GetCol(ByVal Columna As String) As String
        Return SQL_GetCol("", Columna)
    End Function

    ''' <summary>
    ''' Does not call InicializaTraducsSQL, so before the first SQL_TraducCols, or after
    ''' LiberarTraducsSQL, it returns "" for every column; matching ignores case because both sides
    ''' are upper-cased.
    ''' </summary>
    Public Function SQL_GetCol(ByVal Tabla As String, ByVal Columna As String) As String
        Dim Key As String = String.Format("[{0}].[{1}]", Tabla, Columna).ToUpper()
        If TraducsSql.ContainsKey(Key) Then
            Return TraducsSql(Key)
        Else
            ' Tablas temporales ("projected tables") de sql puede retornar Tablas solo con nombre de columna
            If Tabla <> "" Then
                ' Example: Tabla "Articulos", Columna "Nombre" misses "[ARTICULOS].[NOMBRE]" and
                ' then finds "[].[NOMBRE]"; with an empty Tabla the first lookup already used this
                ' key, so the retry is skipped.
                Key = String.Format("[].[{0}]", Columna).ToUpper()
                If TraducsSql.ContainsKey(Key) Then
                    Return TraducsSql(Key)
                End If
            End If
        End If
        ' Si no esta traducido, no retorno nada para dejar el nombre original
        Return ""
    End Function

    ''' <summary>
    ''' Returns "" when either argument is Nothing or the list is blank; otherwise returns the
    ''' entries trimmed and rejoined with "," and no spaces.
    ''' </summary>
    Public Function SQL_TraducCols(ByVal Tabla As String, ByVal sColumnas As String) As String
        If Tabla Is Nothing OrElse sColumnas Is Nothing Then
            Return ""
        End If
        If sColumnas.Trim() = "" Then
            Return ""
        End If

        ' Builds the dictionary on first use; later calls return at once because of the flag.
        InicializaTraducsSQL()

        Dim i As Integer
        ' RemoveEmptyEntries drops empty pieces, so "a,,b," yields two entries; a piece of only
        ' spaces survives the split and becomes "" after Trim.
        Dim Columnas() As String = sColumnas.Split(New Char() {","c}, System.StringSplitOptions.RemoveEmptyEntries)
        For i = 0 To Columnas.GetUpperBound(0)
            Columnas(i) = Columnas(i).Trim()

            ' La columna ya esta traducida
            If Columnas(i).ToUpper().Contains(" AS ") Then Continue For

            ' Entries already containing " AS " in any case keep their alias; entries with no
            ' caption are left as they are.
            Dim Traduc As String = SQL_GetCol(Tabla, Columnas(i))
            If Traduc = "" Then
                ' No esta traducido
                Continue For
            End If

            ' Example: Tabla "Articulos", list "Codigo, Fecha" gives "Codigo AS
            ' [Traduc(407)],Fecha AS [Traduc(24)]", because the table-specific Codigo key is found
            ' before the generic one.
            Columnas(i) = String.Format("{0} AS [{1}]", Columnas(i), Traduc)
        Next

        Return String.Join(",", Columnas)
    End Function

    Public Sub LiberarTraducsSQL()
        ' Clearing together with the flag reset lets the next SQL_TraducCols rebuild every entry
        ' from current Traducs.Traduc results and CadenaIva.
        TraducsSql.Clear()
        TraducsSqlInicializados = False
    End Sub
    Public Sub InicializaTraducsSQL()
        If TraducsSqlInicializados Then Return
        ' The flag is set before any entry is added, so if a call below throws, the dictionary
        ' keeps the entries added so far and is not rebuilt until LiberarTraducsSQL.
        TraducsSqlInicializados = True

        ' Two-argument calls register table-less captions; several names may share one caption,
        ' e.g. Serie, Serie_Albaran and Serie_Pedido all use Traduc(39).
        SQL_AddCol("Codigo", Traducs.Traduc(1))
        SQL_AddCol("Descripcion", Traducs.Traduc(51))
        SQL_AddCol("Descripcion_Abreviada", Traducs.Traduc(105))
        SQL_AddCol("DescripAbreviada", Traducs.Traduc(105))
        SQL_AddCol("Nombre", Traducs.Traduc(7))
        SQL_AddCol("Poblacion", Traducs.Traduc(9))
        SQL_AddCol("Direccion", Traducs.Traduc(4))
        SQL_AddCol("Codigo_Postal", Traducs.Traduc(2))
        SQL_AddCol("Provincia", Traducs.Traduc(84))
        SQL_AddCol("Nif", Traducs.Traduc(1563))
        SQL_AddCol("Telefono", Traducs.Traduc(210))
        SQL_AddCol("Nombre_Fiscal", Traducs.Traduc(187))
        SQL_AddCol("Nombre_Comercial", Traducs.Traduc(186))
        SQL_AddCol("Tel_Fijo", Traducs.Traduc(3015))
        SQL_AddCol("Tel_Movil", Traducs.Traduc(211))
        SQL_AddCol("Telefono1", Traducs.Traduc(3146))
        SQL_AddCol("Telefono2", Traducs.Traduc(3617))
        SQL_AddCol("Cod_Pedido", Traducs.Traduc(442))
        SQL_AddCol("Cod_Almacen", Traducs.Traduc(12925))
        SQL_AddCol("Cod_Proveedor", Traducs.Traduc(333))
        SQL_AddCol("Cod_Pedido_Proveedor", Traducs.Traduc(12926))
        SQL_AddCol("Cod_Alba_Proveedor", Traducs.Traduc(12927))
        SQL_AddCol("Cod_Depto_Venta", Traducs.Traduc(12928))
        SQL_AddCol("Serie", Traducs.Traduc(39))
        SQL_AddCol("Serie_Albaran", Traducs.Traduc(39))
        SQL_AddCol("Serie_Pedido", Traducs.Traduc(39))
        SQL_AddCol("Fecha", Traducs.Traduc(24))
        SQL_AddCol("Fecha_Pedido", Traducs.Traduc(426))
        SQL_AddCol("Fecha_Entrega", Traducs.Traduc(26))
        SQL_AddCol("Fecha_Albaran", Traducs.Traduc(25))
        SQL_AddCol("Fecha_Factura", Traducs.Traduc(389))
        SQL_AddCol("Fecha_Presupuesto", Traducs.Traduc(12929))
        SQL_AddCol("Fecha_Control", Traducs.Traduc(12930))
        SQL_AddCol("Fecha_Fabricacion", Traducs.Traduc(12931))
        SQL_AddCol("Fecha_Recepcion", Traducs.Traduc(343))
        SQL_AddCol("Fecha_Confeccion", Traducs.Traduc(493))
        SQL_AddCol("Fecha_Cargo", Traducs.Traduc(492))
        SQL_AddCol("Fecha_Emision", Traducs.Traduc(494))
        SQL_AddCol("Fecha_FRA_Prov", Traducs.Traduc(12932))
        SQL_AddCol("Total_Pedido", Traducs.Traduc(438))
        SQL_AddCol("Total_Albaran", Traducs.Traduc(41))
        SQL_AddCol("Total_Factura", Traducs.Traduc(367))
        SQL_AddCol("Total_Remesa", Traducs.Traduc(504))
        SQL_AddCol("Nom_Proveedor", Traducs.Traduc(2775))
        SQL_AddCol("Tipo_Albaran", Traducs.Traduc(1037))
        ' The Traduc(32) text is used as a format string with CadenaIva filling {0}.
        SQL_AddCol("IVA_Exento", String.Format(Traducs.Traduc(32), CadenaIva))
        SQL_AddCol("Num_Albaran", Traducs.Traduc(12933))
        SQL_AddCol("Codigo_Cliente", Traducs.Traduc(63))
        SQL_AddCol("Nombre_Cliente", Traducs.Traduc(3012))
        SQL_AddCol("CP_Cliente", Traducs.Traduc(12934))
        SQL_AddCol("Poblacion_Cliente", Traducs.Traduc(12935))
        SQL_AddCol("Representante", Traducs.Traduc(87))
        SQL_AddCol("Forma_Envio", Traducs.Traduc(12644))
        SQL_AddCol("Iva", CadenaIva)
        SQL_AddCol("Recargo", Traducs.Traduc(365))
        SQL_AddCol("CodFamilia", Traducs.Traduc(12936))
        SQL_AddCol("CodSubfamilia", Traducs.Traduc(12937))
        SQL_AddCol("PMC", Traducs.Traduc(12938))
        SQL_AddCol("UPC", Traducs.Traduc(12939))
        SQL_AddCol("Servido", Traducs.Traduc(435))
        SQL_AddCol("Almacen_Origen", Traducs.Traduc(1135))
        SQL_AddCol("Almacen_Destino", Traducs.Traduc(1134))
        SQL_AddCol("Estado_Fabricacion", Traducs.Traduc(12940))
        SQL_AddCol("Motivo_Regularizacion", Traducs.Traduc(12941))
        SQL_AddCol("N_FRA", Traducs.Traduc(812))
        SQL_AddCol("Num_Factura", Traducs.Traduc(812))
        SQL_AddCol("Forma_Pago", Traducs.Traduc(71))
        SQL_AddCol("Lote", Traducs.Traduc(412))
        SQL_AddCol("Plazo_Entrega", Traducs.Traduc(434))
        SQL_AddCol("Lugar_Entrega", Traducs.Traduc(429))
        SQL_AddCol("Solicitado_Por", Traducs.Traduc(437))
        SQL_AddCol("A_la_atencion_de", Traducs.Traduc(422))
        SQL_AddCol("Num_Pedido", Traducs.Traduc(3610))
        SQL_AddCol("Num_Presupuesto", Traducs.Traduc(12942))
        SQL_AddCol("Num_Remesa", Traducs.Traduc(12943))
        SQL_AddCol("Medio_Cobro", Traducs.Traduc(497))
        SQL_AddCol("Desc_Medio_Cobro", Traducs.Traduc(12944))
        SQL_AddCol("Nombre_Fichero", Traducs.Traduc(499))
        SQL_AddCol("Remesa_Emitida", Traducs.Traduc(502))
        SQL_AddCol("Nombre_Presentador", Traducs.Traduc(420))
        SQL_AddCol("Perfil", Traducs.Traduc(873))
        SQL_AddCol("Codigo_Zona", Traducs.Traduc(140))
        SQL_AddCol("Nombre_Calle", Traducs.Traduc(6911))
        SQL_AddCol("Num_Inicial_Par", Traducs.Traduc(12945))
        SQL_AddCol("Num_Final_Par", Traducs.Traduc(12946))
        SQL_AddCol("Num_Inicial_Impar", Traducs.Traduc(12947))
        SQL_AddCol("Num_Final_Impar", Traducs.Traduc(12948))
        SQL_AddCol("Alias", Traducs.Traduc(2917))
        SQL_AddCol("Numero", Traducs.Traduc(1478))
        SQL_AddCol("Grupo", Traducs.Traduc(3041))
        SQL_AddCol("Concepto", Traducs.Traduc(108))
        SQL_AddCol("Descripcion_Apunte", Traducs.Traduc(109))
        SQL_AddCol("Terminal", Traducs.Traduc(450))
        SQL_AddCol("Codigo_Local", Traducs.Traduc(12949))
        SQL_AddCol("Asignacion", Traducs.Traduc(9565))
        SQL_AddCol("Motivo", Traducs.Traduc(621))
        SQL_AddCol("Num_Persona", Traducs.Traduc(12950))
        ' The dot is part of the column name, giving key "[].[TERMINALES.CODIGO]", which matches
        ' only a column passed literally as "Terminales.Codigo", not table "Terminales" with
        ' column "Codigo".
        SQL_AddCol("Terminales.Codigo", Traducs.Traduc(1))
        SQL_AddCol("Terminales.Descripcion", Traducs.Traduc(51))
        SQL_AddCol("Alto", Traducs.Traduc(3088))
        SQL_AddCol("Ancho", Traducs.Traduc(3089))
        SQL_AddCol("Tipo_Visualizacion", Traducs.Traduc(12951))
        SQL_AddCol("Mesa_Inicial", Traducs.Traduc(802))
        SQL_AddCol("Mesa_Final", Traducs.Traduc(801))
        SQL_AddCol("Fecha_Caducidad", Traducs.Traduc(1050))
        SQL_AddCol("Modelo", Traducs.Traduc(2768))
        SQL_AddCol("Temporada", Traducs.Traduc(1909))

        ' Table-specific captions: SQL_GetCol tries these keys first, so Codigo in table Articulos
        ' gets Traduc(407) and in Almacenes Traduc(609) instead of the generic Traduc(1).
        SQL_AddCol("Articulos", "Codigo", Traducs.Traduc(407))
        SQL_AddCol("Almacenes", "Codigo", Traducs.Traduc(609))
        SQL_AddCol("Articulos", "Proveedor_Por_Defecto", Traducs.Traduc(13726))

    End Sub


End Module
