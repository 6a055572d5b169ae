Imports CapaUtil

Partial Public Class StockSummaryBuilder
#Region "Codificado Tarifas Fichero"


    ''' <summary>
    ''' Reads one supplier file in the layout chosen by tipoLectura: 1 is fixed positions, 2 is
    ''' separated fields, 3 is blocks of lineasBloque lines. It adds a row to tabla for each line or
    ''' block that passes every check. The meaning of posA1, posA2, posB1 and posB2 depends on
    ''' tipoLectura, in the same order that LoadImportSettings fills them. hayError is only ever set
    ''' to True here and never cleared, so the caller must pass it in as False.
    ''' </summary>
    Public Shared Sub ProcessImportFile(ByRef hayError As Boolean, ByVal tabla As CapaDatos_Stocks.DsStock.DTASCIITyCDataTable, ByVal tipoLectura As Integer, ByVal fichero As String, ByVal accion As Integer, ByVal generarRapport As Boolean, ByRef mensaje As String, Optional ficheroRapport As String = "",
                           Optional posA1 As Integer = 0, Optional posA2 As Integer = 0, Optional posB1 As Integer = 0, Optional posB2 As Integer = 0, Optional posC1 As Integer = 0, Optional posC2 As Integer = 0,
                           Optional separador As String = "", Optional lineasBloque As Integer = 0, Optional valorBase As Decimal = 0)
        Dim iniCodigo As Integer, finCodigo As Integer 'Posiciones de extracción del codigo de articulo de una cadena delimitada por posiciones
        Dim iniCoste As Integer, finCoste As Integer   'Posiciones de extracción del precio de coste de una cadena delimitada por posiciones
        Dim campoCodigo As Integer, campoCoste As Integer 'Campos del codigo de articulo y del precio de coste de una cadena delimitada por separador
        Dim lineaCodigo As Integer, lineaCoste As Integer 'Lineas del codigo de articulo y del precio de coste dentro de cada bloque de registros

        Dim minLong As Integer    'Longitud mínima que deben tener las cadenas de texto delimitadas por posición
        Dim minCampos As Integer  'Número mínimo de campos que deben tener las cadenas de texto delimitadas por separador

        Dim sCoste As Decimal              'Precio de coste extraido del fichero y transformado a Decimal
        Dim datoAux As Decimal             'Dato auxiliar devuelto al buscar el articulo
        Dim indicador As Boolean           'Indicador devuelto al buscar el articulo
        Dim valor1 As Decimal, valor2 As Decimal, valor3 As Decimal 'Valores del articulo devueltos al buscarlo

        Dim contenido As String            'Contenido completo del fichero
        Dim lineas() As String             'Lineas del fichero
        Dim campos() As String             'Campos de la linea delimitada por separador
        Dim valor As String                'Cadena auxiliar donde guardar la linea a analizar del fichero
        Dim valorCoste As String           'Cadena con el coste leido de la linea
        Dim sTitulo As String              'Titulo del mensaje generado por error en el fichero
        Dim codActual As String            'Cadena donde almacenar el codigo de articulo obtenido en la iteración actual del analisis
        Dim codAnterior As String          'Cadena donde almacenar el codigo de articulo obtenido en la iteración anterior del analisis

        Dim idArticulo As Decimal          'Articulo obtenido a partir del codigo leido
        Dim articuloValido As Boolean      'Bandera que toma el valor True cuando el articulo obtenido es valido

        'Banderas de control del grado de validez de la línea analizada contenida dentro del fichero obtenido
        Dim cambiaCodigo As Boolean        'Bandera que toma el valor True cuando el codigo de articulo existe
        Dim cambiaCoste As Boolean         'Bandera que toma el valor True cuando el coste es un decimal
        Dim cambiaDtos As Boolean          'Bandera de validez de los descuentos
        Dim esValidoCoste As Boolean       'Bandera que toma el valor True cuando el coste del fichero es un valor válido
        Dim cambiaPrecio As Boolean        'Bandera que toma el valor True cuando el articulo tiene datos


        mensaje = ""

        'Sino hay fichero fuera
        If tipoLectura < 1 Or tipoLectura > 3 Then hayError = True : Exit Sub
        If fichero.Trim = "" Then hayError = True : Exit Sub
        ' A report path is required only when a report is requested.
        If generarRapport = True AndAlso ficheroRapport.Trim = "" Then hayError = True : Exit Sub

        Dim obs1 As String = fichero.Trim
        Dim obs2 As String = ficheroRapport.Trim

        'Si no existe el fichero salimos
        If My.Computer.FileSystem.FileExists(obs1) = False Then
            'Habrá que gestionar un mensaje que informe q no existe el fichero
            hayError = True
            'añadimos el mensaje de error al log de incidencias

            If generarRapport = True Then
                ' When the file is missing, the text goes back through mensaje and is not written
                ' to the report file. Without a report, the call returns with only hayError set
                ' and mensaje empty.
                sTitulo = String.Format(Traducs.Traducs.Traduc(8752), obs1)
                mensaje = sTitulo
            End If

            Exit Sub
        End If

        Select Case tipoLectura

            Case 1

                'Calculamos la longitud minima que deberán tener las cadenas de texto delimitadas por posición
                iniCodigo = posA1
                finCodigo = posA2
                iniCoste = posB1
                finCoste = posB2

                ' A line shorter than the furthest end position would make Substring throw. The
                ' larger of the two end positions therefore becomes the minimum line length.
                minLong = finCodigo
                If finCoste > minLong Then minLong = finCoste

            Case 2

                'Calculamos el número mínimo de campos que deberán tener las cadenas de texto delimitadas por separador
                campoCodigo = posA1
                campoCoste = posA2
                ' Field numbers are 1-based, so the higher one is the field count a line needs.
                ' Example: campoCodigo = 2 and campoCoste = 5 give minCampos = 5, and "A;B;C;D"
                ' split on ";" has only 4 fields, so it is rejected.
                If campoCodigo >= campoCoste Then minCampos = campoCodigo Else minCampos = campoCoste

            Case 3

                lineaCodigo = posA1
                lineaCoste = posA2

        End Select

        'Comparamos la longitud o nº de campos mínimo con las medidas del fichero a analizar
        contenido = My.Computer.FileSystem.ReadAllText(obs1)

        Select Case tipoLectura

            Case 1

                'Split del archivo de entrada en renglones
                lineas = contenido.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                ' RemoveEmptyEntries drops blank lines, so the i1 + 1 quoted in the report counts
                ' only non-empty lines. A file with LF-only line ends stays a single line.
                For i1 As Integer = 0 To lineas.GetUpperBound(0)
                    valor = lineas(i1)
                    If valor.Length < minLong Then
                        'La cadena no cumple la longitud minima
                        hayError = True
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(8753), i1 + 1, valor)
                            WriteLogLine(obs2, sTitulo)
                        End If
                    End If
                Next

                ' Every line is checked for length before any line is parsed. One short line ends
                ' the call here, so tabla gets no rows and the file is neither deleted nor
                ' renamed. The same rule applies to the other two layouts.
                If hayError = True Then Exit Sub

                codAnterior = ""

                For i1 As Integer = 0 To lineas.GetUpperBound(0)

                    ' Positions are 1-based and inclusive. For example, iniCodigo = 3 and
                    ' finCodigo = 8 give Substring(2, 6), which is characters 3 to 8.
                    valor = lineas(i1)

                    'Inicializamos las banderas
                    cambiaCodigo = True
                    ' The flags are reset for every line, so a failure on one line does not block
                    ' later valid lines. hayError, once True, stays True for the rest of the call.
                    cambiaCoste = True
                    cambiaDtos = True
                    esValidoCoste = True
                    cambiaPrecio = True

                    'Lectura del codigo de artículo
                    codActual = valor.Substring(iniCodigo - 1, finCodigo - iniCodigo + 1).Trim

                    ' An all-zero code trims down to an empty string before the lookup.
                    If IsNumericCode(codActual) = True Then
                        'Quitamos los ceros a la izquierda de los codigos de articulo
                        codActual = codActual.TrimStart("0"c)
                    End If

                    idArticulo = FindArticleByLot(codActual, datoAux, indicador, valor1, valor2, valor3, valorBase)

                    ' A zero id means the code was not resolved. The line is reported and skipped,
                    ' and articuloValido is cleared so the zero-values check below does not also
                    ' fire for it.
                    If idArticulo = 0 Then
                        cambiaCodigo = False
                        hayError = True
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(8754), i1 + 1, valor, codAnterior)
                            WriteLogLine(obs2, sTitulo)
                        End If
                        articuloValido = False
                    Else
                        articuloValido = ArticuloMantenimiento.ArticleExists(idArticulo)
                    End If

                    ' A valid article whose three returned values are all zero is also rejected,
                    ' through cambiaPrecio, even when its cost parses.
                    If articuloValido AndAlso valor1 = 0 AndAlso valor2 = 0 AndAlso valor3 = 0 Then
                        hayError = True
                        cambiaPrecio = False
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(13499), i1 + 1, valor, codAnterior)
                            WriteLogLine(obs2, sTitulo)
                        End If
                    End If

                    'Lectura del coste
                    valorCoste = valor.Substring(iniCoste - 1, finCoste - iniCoste + 1).Trim
                    cambiaCoste = zDecimales.TryParseRenverel(valorCoste, sCoste)
                    If cambiaCoste = False Then
                        hayError = True
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(8755), i1 + 1, valor)
                            WriteLogLine(obs2, sTitulo)
                        End If
                    Else
                        ' A cost that parses is still rejected when CheckNumberFormat returns any non-empty
                        ' text.
                        If CheckNumberFormat(valorCoste) <> "" Then
                            hayError = True
                            esValidoCoste = False
                            If generarRapport = True Then
                                sTitulo = String.Format(Traducs.Traducs.Traduc(8757), i1 + 1, valor)
                                WriteLogLine(obs2, sTitulo)
                            End If
                        End If
                    End If

                    'si todo es correcto volcamos la linea en la estructura de datos
                    If cambiaCodigo = True And cambiaCoste = True And cambiaDtos = True And esValidoCoste = True And cambiaPrecio = True Then
                        ' A row is added only when every flag is still True. Rejected lines are
                        ' reported and skipped, and the loop carries on to the end of the file.
                        AddTyCCostRow(tabla, idArticulo, sCoste, indicador, valor1, valor2, valor3)
                    End If

                Next

            Case 2

                lineas = contenido.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

                For i1 As Integer = 0 To lineas.GetUpperBound(0)
                    valor = lineas(i1)
                    ' With the Visual Basic Split, an empty separador returns the whole line as a
                    ' single field.
                    campos = Split(valor, separador)
                    If (campos.GetUpperBound(0) + 1) < minCampos Then
                        'La cadena no contiene los campos minimos establecidos
                        hayError = True
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(8761), i1 + 1, valor)
                            WriteLogLine(obs2, sTitulo)
                        End If
                    End If
                Next

                If hayError = True Then Exit Sub

                codAnterior = ""

                'Recorremos todo el fichero listando los datos de los campos
                For i1 As Integer = 0 To lineas.GetUpperBound(0)

                    valor = lineas(i1)
                    campos = Split(valor, separador)

                    'Inicializamos las banderas
                    cambiaCodigo = True
                    cambiaCoste = True
                    cambiaDtos = True
                    esValidoCoste = True
                    cambiaPrecio = True

                    'Lectura del codigo de artículo
                    codActual = campos(campoCodigo - 1).Trim

                    If IsNumericCode(codActual) = True Then
                        'Quitamos los ceros a la izquierda de los codigos de articulo
                        codActual = codActual.TrimStart("0"c)
                    End If

                    idArticulo = FindArticleByLot(codActual, datoAux, indicador, valor1, valor2, valor3, valorBase)

                    If idArticulo = 0 Then
                        cambiaCodigo = False
                        hayError = True
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(8754), i1 + 1, valor, codAnterior)
                            WriteLogLine(obs2, sTitulo)
                        End If
                        articuloValido = False
                    Else
                        articuloValido = ArticuloMantenimiento.ArticleExists(idArticulo)
                        ' Only a resolved code updates codAnterior. A report for a failing line
                        ' therefore cites the last good code that came before it.
                        codAnterior = codActual
                    End If

                    If articuloValido AndAlso valor1 = 0 AndAlso valor2 = 0 AndAlso valor3 = 0 Then
                        hayError = True
                        cambiaPrecio = False
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(13499), i1 + 1, valor, codAnterior)
                            WriteLogLine(obs2, sTitulo)
                        End If
                    End If

                    'Lectura del coste
                    valorCoste = campos(campoCoste - 1).Trim
                    cambiaCoste = zDecimales.TryParseRenverel(valorCoste, sCoste)
                    If cambiaCoste = False Then
                        hayError = True
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(8755), i1 + 1, valor)
                            WriteLogLine(obs2, sTitulo)
                        End If
                    Else
                        If CheckNumberFormat(valorCoste) <> "" Then
                            hayError = True
                            esValidoCoste = False
                            If generarRapport = True Then
                                sTitulo = String.Format(Traducs.Traducs.Traduc(8757), i1 + 1, valor)
                                WriteLogLine(obs2, sTitulo)
                            End If
                        End If
                    End If

                    'si todo es correcto volcamos la linea en la estructura de datos
                    If cambiaCodigo = True And cambiaCoste = True And cambiaDtos = True And esValidoCoste = True And cambiaPrecio = True Then
                        AddTyCCostRow(tabla, idArticulo, sCoste, indicador, valor1, valor2, valor3)
                    End If

                Next

            Case 3

                ' StringSplitOptions.None keeps empty lines. Fields are found by their offset
                ' inside each block, so dropping a blank line would shift every later block.
                lineas = contenido.Split(New String() {vbCrLf}, StringSplitOptions.None)

                ' Block files keep blank lines, so the total includes them, and a trailing CRLF
                ' adds one more empty element. With lineasBloque = 3, six text lines ending in a
                ' CRLF give 7 elements, and 7 Mod 3 = 1 rejects the whole file. lineasBloque must
                ' be at least 1, because Mod by zero throws.
                If ((lineas.GetUpperBound(0) + 1) Mod lineasBloque) <> 0 Then
                    'El número de líneas de archivo no es multiplo de número de líneas por bloque
                    hayError = True
                    If generarRapport = True Then
                        sTitulo = Traducs.Traducs.Traduc(8762)
                        WriteLogLine(obs2, sTitulo)
                    End If
                End If

                ' Once this check passes, the line total is a multiple of lineasBloque. If
                ' lineaCodigo and lineaCoste lie between 1 and lineasBloque, then i1 + linea - 1
                ' stays inside the array. Example: with lineasBloque = 4 and lineaCodigo = 2, the
                ' block starting at i1 = 8 reads its code from lineas(9).
                If hayError = True Then Exit Sub

                'Recorremos todo el fichero listando los datos de los registros
                For i1 As Integer = 0 To lineas.GetUpperBound(0) Step lineasBloque

                    'Inicializamos las banderas
                    cambiaCodigo = True
                    cambiaCoste = True
                    cambiaDtos = True
                    esValidoCoste = True
                    cambiaPrecio = True

                    'Lectura del codigo de artículo
                    codActual = lineas(i1 + lineaCodigo - 1).Trim

                    If IsNumericCode(codActual) = True Then
                        'Quitamos los ceros a la izquierda de los codigos de articulo
                        codActual = codActual.TrimStart("0"c)
                    End If

                    idArticulo = FindArticleByLot(codActual, datoAux, indicador, valor1, valor2, valor3, valorBase)

                    If idArticulo = 0 Then
                        cambiaCodigo = False
                        hayError = True
                        If generarRapport = True Then
                            ' Block messages quote i1 + 1, the 1-based number of the block's first
                            ' line, not the number of the line that holds the code.
                            sTitulo = String.Format(Traducs.Traducs.Traduc(8763), i1 + 1)
                            WriteLogLine(obs2, sTitulo)
                        End If
                        articuloValido = False
                    Else
                        articuloValido = ArticuloMantenimiento.ArticleExists(idArticulo)
                    End If

                    If articuloValido AndAlso valor1 = 0 AndAlso valor2 = 0 AndAlso valor3 = 0 Then
                        hayError = True
                        cambiaPrecio = False
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(13500), i1 + 1, codActual)
                            WriteLogLine(obs2, sTitulo)
                        End If
                    End If

                    'Lectura del coste
                    valorCoste = lineas(i1 + lineaCoste - 1).Trim
                    cambiaCoste = zDecimales.TryParseRenverel(valorCoste, sCoste)
                    If cambiaCoste = False Then
                        hayError = True
                        If generarRapport = True Then
                            sTitulo = String.Format(Traducs.Traducs.Traduc(8764), i1 + 1)
                            WriteLogLine(obs2, sTitulo)
                        End If
                    Else
                        If CheckNumberFormat(valorCoste) <> "" Then
                            hayError = True
                            esValidoCoste = False
                            If generarRapport = True Then
                                sTitulo = String.Format(Traducs.Traducs.Traduc(8766), i1 + 1)
                                WriteLogLine(obs2, sTitulo)
                            End If
                        End If
                    End If

                    'si todo es correcto volcamos el bloque en la estructura de datos
                    If cambiaCodigo = True And cambiaCoste = True And cambiaDtos = True And esValidoCoste = True And cambiaPrecio = True Then
                        AddTyCCostRow(tabla, idArticulo, sCoste, indicador, valor1, valor2, valor3)
                    End If

                Next
        End Select

        ' The action runs whenever the structural check passed, even if some lines were rejected
        ' afterwards. With accion 2 or 3, a file with rejected lines is still deleted or renamed.
        Select Case accion

            Case Is = 1

                'No hacemos nada

            Case Is = 2

                ' Delete and rename failures are caught rather than thrown. They set hayError and
                ' their message goes to the report.
                Try 'Borrar el archivo esté o no esté ya procesado
                    My.Computer.FileSystem.DeleteFile(obs1)
                Catch ex As Exception
                    hayError = True
                    WriteLogLine(obs2, ex.Message)
                End Try

            Case Is = 3

                'Renombramos el archivo de la tarifa procesada
                Dim dateString As String
                Dim oldName As String
                Dim newName As String
                Dim newFullTarget As String

                ' The prefix is "F", then a timestamp to the second, then "-". For example,
                ' "tarifa.txt" becomes "F" & yyyyMMdd-HHmmss & "-tarifa.txt", so earlier processed
                ' files keep distinct names.
                dateString = "F" & DateTime.Now.ToString("yyyyMMdd-HHmmss") & "-"
                oldName = My.Computer.FileSystem.GetName(obs1)
                newName = dateString & oldName
                ' The new name is put into the full path so the file stays in its original folder.
                newFullTarget = obs1.Replace(oldName, newName)

                ' MoveFile is told to overwrite, so a second run in the same second replaces the
                ' file renamed by the first.
                Try
                    'Renombramos el archivo de la tarifa procesada
                    My.Computer.FileSystem.MoveFile(obs1, newFullTarget, True)

                Catch ex As Exception
                    hayError = True
                    WriteLogLine(obs2, ex.Message)
                End Try

        End Select

    End Sub

    ''' <summary>
    ''' Fills the ProcessImportFile arguments for capture slot numCaptura, from 1 to 9, using only
    ''' the first row of DtCapturadores. Outputs the slot does not set keep whatever value the
    ''' caller passed, so the caller should initialise them.
    ''' </summary>
    Public Shared Sub LoadImportSettings(ByRef hayConfig As Boolean, ByVal numCaptura As Integer, ByRef tipoLectura As Integer, ByRef fichero As String, ByRef accion As Integer, ByRef generarRapport As Boolean, ByRef ficheroRapport As String,
                           ByRef posA1 As Integer, ByRef posA2 As Integer, ByRef posB1 As Integer, ByRef posB2 As Integer, ByRef posC1 As Integer, ByRef posC2 As Integer, ByRef separador As String, ByRef lineasBloque As Integer)
        'Subrutina que lee del fichero de configuración CONFIG_CAPTURAS.XML los datos necesarios para la lectura del fichero TXT

        'Variables para los valores de la tabla Capturadores
        Dim constantes As CapaDatos.DsCapturas = New CapaDatos.DsCapturas
        Dim rowCapturas As CapaDatos.DsCapturas.DtCapturadoresRow

        'Variables auxiliares
        Dim vPedido As String

        ' hayConfig stays False when the file is missing or has no rows. Any row makes it True,
        ' even when numCaptura is outside 1 to 9 and nothing else is loaded.
        hayConfig = False

        'Carga del fichero de configuración en el DataSet que servira para cargar las variables
        constantes.EnforceConstraints = False
        ' EnforceConstraints is turned off before ReadXml, so a configuration that lacks values
        ' still loads instead of throwing.
        vPedido = zClsAplicacion.Rutas.DatosClientes(-1, "") & "\CONFIG_CAPTURAS.XML"
        Dim configFILE As IO.MemoryStream

        If zClsAplicacion.RemoteFileSystem().FileExists(vPedido) Then
            configFILE = zClsAplicacion.RemoteFileSystem().FileToMemoryStream(vPedido)
            constantes.ReadXml(configFILE)
            ' tabla 1 que contiene los datos de las capturas automaticas
            If constantes.DtCapturadores.Rows.Count > 0 Then
                'Disponemos de un fichero de propiedades
                rowCapturas = constantes.DtCapturadores.Rows(0)
                hayConfig = True
                Select Case numCaptura
                    Case Is = 1
                        'Localizamos el tipo de archivo que va a ser analizado
                        If rowCapturas.Posicion1 = True Then tipoLectura = 1
                        ' The three flags are tested in order, and the last one set wins:
                        ' Registros over Separadores over Posicion. If none is set, tipoLectura
                        ' keeps its incoming value. Slot 1 uses the names without a number suffix.
                        If rowCapturas.Separadores = True Then tipoLectura = 2
                        If rowCapturas.Registros = True Then tipoLectura = 3
                        'Cargamos las posiciones en las que se encuentran los datos a extraer
                        fichero = rowCapturas.Fichero1
                        Select Case tipoLectura
                            ' Type 1 loads the code range into posA1 and posA2 and the cost range
                            ' into posB1 and posB2. Type 2 loads the code and cost field numbers
                            ' into posA1 and posA2. Type 3 loads the code and cost line numbers
                            ' into posA1 and posA2.
                            Case Is = 1
                                posA1 = rowCapturas.IniA1
                                posA2 = rowCapturas.FinA1
                                posB1 = rowCapturas.IniB1
                                posB2 = rowCapturas.FinB1
                            Case Is = 2
                                posA1 = rowCapturas.CampoA1
                                posA2 = rowCapturas.CampoB1
                                separador = rowCapturas.Separador
                            Case Is = 3
                                posA1 = rowCapturas.LineaA1
                                posA2 = rowCapturas.LineaB1
                                lineasBloque = rowCapturas.NLineasBloque
                        End Select
                        accion = rowCapturas.Accion1
                        generarRapport = rowCapturas.Rapport1
                        ficheroRapport = rowCapturas.FicheroRapport
                    Case Is = 2
                        'Localizamos el tipo de archivo que va a ser analizado
                        If rowCapturas.Posicion2 = True Then tipoLectura = 1
                        If rowCapturas.Separadores2 = True Then tipoLectura = 2
                        If rowCapturas.Registros2 = True Then tipoLectura = 3
                        fichero = rowCapturas.Fichero2
                        Select Case tipoLectura
                            Case Is = 1
                                posA1 = rowCapturas.IniA2
                                posA2 = rowCapturas.FinA2
                                posB1 = rowCapturas.IniB2
                                posB2 = rowCapturas.FinB2
                            Case Is = 2
                                posA1 = rowCapturas.CampoA2
                                posA2 = rowCapturas.CampoB2
                                separador = rowCapturas.Separador2
                            Case Is = 3
                                posA1 = rowCapturas.LineaA2
                                posA2 = rowCapturas.LineaB2
                                lineasBloque = rowCapturas.NLineasBloque2
                        End Select
                        accion = rowCapturas.Accion2
                        generarRapport = rowCapturas.Rapport2
                        ficheroRapport = rowCapturas.FicheroRapport2
                    Case Is = 3
                        'Localizamos el tipo de archivo que va a ser analizado
                        If rowCapturas.Posicion3 = True Then tipoLectura = 1
                        If rowCapturas.Separadores3 = True Then tipoLectura = 2
                        If rowCapturas.Registros3 = True Then tipoLectura = 3
                        fichero = rowCapturas.Fichero3
                        Select Case tipoLectura
                            Case Is = 1
                                posA1 = rowCapturas.IniA3
                                posA2 = rowCapturas.FinA3
                                posB1 = rowCapturas.IniB3
                                posB2 = rowCapturas.FinB3
                            Case Is = 2
                                posA1 = rowCapturas.CampoA3
                                posA2 = rowCapturas.CampoB3
                                separador = rowCapturas.Separador3
                            Case Is = 3
                                posA1 = rowCapturas.LineaA3
                                posA2 = rowCapturas.LineaB3
                                lineasBloque = rowCapturas.NLineasBloque3
                        End Select
                        accion = rowCapturas.Accion3
                        generarRapport = rowCapturas.Rapport3
                        ficheroRapport = rowCapturas.FicheroRapport3
                    Case Is = 4
                        'Localizamos el tipo de archivo que va a ser analizado
                        If rowCapturas.Posicion4 = True Then tipoLectura = 1
                        If rowCapturas.Separadores4 = True Then tipoLectura = 2
                        If rowCapturas.Registros4 = True Then tipoLectura = 3
                        fichero = rowCapturas.Fichero4
                        Select Case tipoLectura
                            Case Is = 1
                                posA1 = rowCapturas.IniA4
                                posA2 = rowCapturas.FinA4
                                posB1 = rowCapturas.IniB4
                                posB2 = rowCapturas.FinB4
                                ' Only slot 4 reads a third (C) setting. For types 2 and 3 that
                                ' third value is stored in posB1.
                                posC1 = rowCapturas.IniC4
                                posC2 = rowCapturas.FinC4
                            Case Is = 2
                                posA1 = rowCapturas.CampoA4
                                posA2 = rowCapturas.CampoB4
                                posB1 = rowCapturas.CampoC4
                                separador = rowCapturas.Separador4
                            Case Is = 3
                                posA1 = rowCapturas.LineaA4
                                posA2 = rowCapturas.LineaB4
                                posB1 = rowCapturas.LineaC4
                                lineasBloque = rowCapturas.NLineasBloque4
                        End Select
                        accion = rowCapturas.Accion4
                        generarRapport = rowCapturas.Rapport4
                        ficheroRapport = rowCapturas.FicheroRapport4
                    Case Is = 5
                        'Localizamos el tipo de archivo que va a ser analizado
                        If rowCapturas.Posicion5 = True Then tipoLectura = 1
                        If rowCapturas.Separadores5 = True Then tipoLectura = 2
                        If rowCapturas.Registros5 = True Then tipoLectura = 3
                        fichero = rowCapturas.Fichero5
                        Select Case tipoLectura
                            Case Is = 1
                                posA1 = rowCapturas.IniA5
                                posA2 = rowCapturas.FinA5
                                posB1 = rowCapturas.IniB5
                                posB2 = rowCapturas.FinB5
                            Case Is = 2
                                posA1 = rowCapturas.CampoA5
                                posA2 = rowCapturas.CampoB5
                                separador = rowCapturas.Separador5
                            Case Is = 3
                                posA1 = rowCapturas.LineaA5
                                posA2 = rowCapturas.LineaB5
                                lineasBloque = rowCapturas.NLineasBloque5
                        End Select
                        accion = rowCapturas.Accion5
                        generarRapport = rowCapturas.Rapport5
                        ficheroRapport = rowCapturas.FicheroRapport5
                    Case Is = 6
                        'Localizamos el tipo de archivo que va a ser analizado
                        If rowCapturas.Posicion6 = True Then tipoLectura = 1
                        If rowCapturas.Separadores6 = True Then tipoLectura = 2
                        If rowCapturas.Registros6 = True Then tipoLectura = 3
                        fichero = rowCapturas.Fichero6
                        Select Case tipoLectura
                            Case Is = 1
                                posA1 = rowCapturas.IniA6
                                posA2 = rowCapturas.FinA6
                                posB1 = rowCapturas.IniB6
                                posB2 = rowCapturas.FinB6
                            Case Is = 2
                                posA1 = rowCapturas.CampoA6
                                posA2 = rowCapturas.CampoB6
                                separador = rowCapturas.Separador6
                            Case Is = 3
                                posA1 = rowCapturas.LineaA6
                                posA2 = rowCapturas.LineaB6
                                lineasBloque = rowCapturas.NLineasBloque6
                        End Select
                        accion = rowCapturas.Accion6
                        generarRapport = rowCapturas.Rapport6
                        ficheroRapport = rowCapturas.FicheroRapport6
                    Case Is = 7
                        'Localizamos el tipo de archivo que va a ser analizado
                        If rowCapturas.Posicion7 = True Then tipoLectura = 1
                        If rowCapturas.Separadores7 = True Then tipoLectura = 2
                        If rowCapturas.Registros7 = True Then tipoLectura = 3
                        fichero = rowCapturas.Fichero7
                        Select Case tipoLectura
                            Case Is = 1
                                posA1 = rowCapturas.IniA7
                                posA2 = rowCapturas.FinA7
                                posB1 = rowCapturas.IniB7
                                posB2 = rowCapturas.FinB7
                            Case Is = 2
                                posA1 = rowCapturas.CampoA7
                                posA2 = rowCapturas.CampoB7
                                separador = rowCapturas.Separador7
                            Case Is = 3
                                posA1 = rowCapturas.LineaA7
                                posA2 = rowCapturas.LineaB7
                                lineasBloque = rowCapturas.NLineasBloque7
                        End Select
                        accion = rowCapturas.Accion7
                        generarRapport = rowCapturas.Rapport7
                        ficheroRapport = rowCapturas.FicheroRapport7
                    Case Is = 8
                        'Localizamos el tipo de archivo que va a ser analizado
                        If rowCapturas.Posicion8 = True Then tipoLectura = 1
                        If rowCapturas.Separadores8 = True Then tipoLectura = 2
                        If rowCapturas.Registros8 = True Then tipoLectura = 3
                        fichero = rowCapturas.Fichero8
                        Select Case tipoLectura
                            Case Is = 1
                                posA1 = rowCapturas.IniA8
                                posA2 = rowCapturas.FinA8
                                posB1 = rowCapturas.IniB8
                                posB2 = rowCapturas.FinB8
                            Case Is = 2
                                posA1 = rowCapturas.CampoA8
                                posA2 = rowCapturas.CampoB8
                                separador = rowCapturas.Separador8
                            Case Is = 3
                                posA1 = rowCapturas.LineaA8
                                posA2 = rowCapturas.LineaB8
                                lineasBloque = rowCapturas.NLineasBloque8
                        End Select
                        accion = rowCapturas.Accion8
                        generarRapport = rowCapturas.Rapport8
                        ficheroRapport = rowCapturas.FicheroRapport8
                    Case Is = 9
                        'Localizamos el tipo de archivo que va a ser analizado
                        If rowCapturas.Posicion9 = True Then tipoLectura = 1
                        If rowCapturas.Separadores9 = True Then tipoLectura = 2
                        If rowCapturas.Registros9 = True Then tipoLectura = 3
                        fichero = rowCapturas.Fichero9
                        Select Case tipoLectura
                            Case Is = 1
                                posA1 = rowCapturas.IniA9
                                posA2 = rowCapturas.FinA9
                                posB1 = rowCapturas.IniB9
                                posB2 = rowCapturas.FinB9
                            Case Is = 2
                                posA1 = rowCapturas.CampoA9
                                posA2 = rowCapturas.CampoB9
                                separador = rowCapturas.Separador9
                            Case Is = 3
                                posA1 = rowCapturas.LineaA9
                                posA2 = rowCapturas.LineaB9
                                lineasBloque = rowCapturas.NLineasBloque9
                        End Select
                        accion = rowCapturas.Accion9
                        generarRapport = rowCapturas.Rapport9
                        ficheroRapport = rowCapturas.FicheroRapport9
                End Select

            End If
        End If

    End Sub

#End Region


End Class
