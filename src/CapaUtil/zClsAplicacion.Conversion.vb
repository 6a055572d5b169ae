Option Strict On

Imports CapaUtil.CapaUtilComun
Imports System.Threading
Imports CapaRecursos.CRecursosComun

Partial Public Class zClsAplicacion


    Partial Public Class Conversion


#Region "EventosClase"

#End Region

#Region "Variables Generales de la clase"

#End Region

#Region "añadidos para versiones anteiores"


        ''' <summary>
        ''' Esta funcion sirve para aadir a la lista de tablas unas con las que apunta la actual
        ''' </summary>
        Public Sub AddRestric(ByVal sTbl2 As String, ByVal sTbl1 As String)

            Dim td1 As DefinicionTabla
            Dim td2 As DefinicionTabla

            ' sTbl2 is the dependent table and sTbl1 its prerequisite, so sTbl1 is ordered first.
            td1 = ListaTablas.BuscarTablaPorNombre(sTbl1)

            td2 = ListaTablas.BuscarTablaPorNombre(sTbl2)

            ' A table unknown to the definitions is added on demand so the restriction can still
            ' be recorded.
            If td1 Is Nothing Then

                ListaTablas.Add(1, sTbl1, "", "", False, True, True)
                td1 = ListaTablas.BuscarTablaPorNombre(sTbl1)

            End If

            If td2 Is Nothing Then

                ListaTablas.Add(1, sTbl2, "", "", False, True, True)
                td2 = ListaTablas.BuscarTablaPorNombre(sTbl2)

            End If

            td2.AddPrerrequisito(td1)

        End Sub

        ''' <summary>
        ''' aade a la lista de tablas a traducir de version 
        ''' </summary>
        Public Sub AddTransform(ByVal sTabla As String, Optional TransformarPorTramos As Boolean = False)

            ' Repeated calls are harmless, and the table is added to each list only once.
            If Not ListaTablasTransformar.Contains(sTabla) Then
                ListaTablasTransformar.Add(sTabla)
            End If
            ' Chunked processing is recorded only in addition to the transform registration above.
            If TransformarPorTramos AndAlso Not ListaTablasTransformaPorTramos.Contains(sTabla) Then
                ListaTablasTransformaPorTramos.Add(sTabla)
            End If

        End Sub

#End Region

#Region "Funciones de acceso generico a los datos del datarow de las tablas "

        ''' <summary>
        ''' Forma de acceso general de las propiedades. escritura y lectura
        ''' </summary>
        Default Public Property Item(ByVal dr As DataRow, ByVal sColumna As String, Optional ValorSiError As Object = Nothing) As Object
            Get
                Return shItem(dr, sColumna, ValorSiError)
            End Get
            Set(ByVal Valor As Object)
                shItem(dr, sColumna, ValorSiError) = Valor
            End Set
        End Property

        ''' <summary>
        ''' Forma de acceso general de las propiedades. escritura y lectura
        ''' </summary>
        Public Property ItemBoolean(ByVal dr As DataRow, ByVal sColumna As String, Optional ValorSiError As Boolean = False) As Boolean
            Get
                Return shItemBoolean(dr, sColumna, ValorSiError)
            End Get
            Set(ByVal Valor As Boolean)
                shItemBoolean(dr, sColumna, ValorSiError) = Valor
            End Set
        End Property

        Public Property ItemDecimal(ByVal dr As DataRow, ByVal sColumna As String, Optional ValorSiError As Decimal = 0) As Decimal
            Get
                Return shItemDecimal(dr, sColumna, ValorSiError)
            End Get
            Set(ByVal Valor As Decimal)
                shItemDecimal(dr, sColumna, ValorSiError) = Valor
            End Set
        End Property

        Public Property ItemInteger(ByVal dr As DataRow, ByVal sColumna As String, Optional ValorSiError As Integer = 0) As Integer
            Get
                Return shItemInteger(dr, sColumna, ValorSiError)
            End Get
            Set(ByVal Valor As Integer)
                shItemInteger(dr, sColumna, ValorSiError) = Valor
            End Set
        End Property

        Public Property ItemString(ByVal dr As DataRow, ByVal sColumna As String, Optional ValorSiError As String = "") As String
            Get
                Return shItemString(dr, sColumna, ValorSiError)
            End Get
            Set(ByVal Valor As String)
                shItemString(dr, sColumna, ValorSiError) = Valor
            End Set
        End Property

        Public Property ItemFecha(ByVal dr As DataRow, ByVal sColumna As String) As Date
            Get
                Return shItemFecha(dr, sColumna)
            End Get
            Set(ByVal Valor As Date)
                shItemFecha(dr, sColumna) = Valor
            End Set
        End Property

        Private Shared Property shItem(ByVal dr As DataRow, ByVal sColumna As String, Optional ByVal ValorSiError As Object = Nothing) As Object
            Get
                Dim R As Object
                Try
                    ' A null value, a missing column or a failed conversion all return
                    ' ValorSiError instead of throwing.
                    If dr.IsNull(sColumna) = True Then
                        R = ValorSiError
                        Return R
                    End If
                    R = dr(sColumna)
                Catch ex As Exception
                    R = ValorSiError
                End Try

                Return R

            End Get
            Set(ByVal Valor As Object)

                ' Write failures, such as a missing column or a value the column rejects, are
                ' ignored silently and the row keeps its previous value.
                Try
                    dr(sColumna) = Valor
                Catch ex As Exception

                End Try
            End Set
        End Property

        Public Shared Property shItemBoolean(ByVal dr As DataRow, ByVal sColumna As String, Optional ByVal ValorSiError As Boolean = False) As Boolean
            Get
                Dim R As Boolean
                Try
                    If dr.IsNull(sColumna) = True Then
                        R = ValorSiError
                        Return R
                    End If
                    R = CBool(dr(sColumna))
                Catch ex As Exception
                    R = ValorSiError
                End Try

                Return R

            End Get
            Set(ByVal Valor As Boolean)

                Try
                    dr(sColumna) = Valor
                Catch ex As Exception

                End Try
            End Set
        End Property

        Public Shared Property shItemDecimal(ByVal dr As DataRow, ByVal sColumna As String, Optional ByVal ValorSiError As Decimal = 0) As Decimal
            Get
                Dim R As Decimal
                Try
                    If dr.IsNull(sColumna) = True Then
                        R = ValorSiError
                        Return R
                    End If
                    R = CDec(dr(sColumna))
                Catch ex As Exception
                    R = ValorSiError
                End Try

                Return R

            End Get
            Set(ByVal Valor As Decimal)

                Try
                    dr(sColumna) = Valor
                Catch ex As Exception

                End Try
            End Set
        End Property

        Public Shared Property shItemInteger(ByVal dr As DataRow, ByVal sColumna As String, Optional ByVal ValorSiError As Integer = 0) As Integer
            Get
                Dim R As Integer
                Try
                    If dr.IsNull(sColumna) = True Then
                        R = ValorSiError
                        Return R
                    End If
                    R = CInt(dr(sColumna))
                Catch ex As Exception
                    R = ValorSiError
                End Try

                Return R

            End Get
            Set(ByVal Valor As Integer)

                Try
                    dr(sColumna) = Valor
                Catch ex As Exception

                End Try
            End Set
        End Property

        Public Shared Property shItemString(ByVal dr As DataRow, ByVal sColumna As String, Optional ByVal ValorSiError As String = "") As String
            Get
                Dim R As String
                Try
                    If dr.IsNull(sColumna) = True Then
                        R = ValorSiError
                        Return R
                    End If
                    R = CStr(dr(sColumna))
                Catch ex As Exception
                    R = ValorSiError
                End Try

                Return R

            End Get
            Set(ByVal Valor As String)

                Try
                    dr(sColumna) = Valor
                Catch ex As Exception

                End Try
            End Set
        End Property

        Public Shared Property shItemFecha(ByVal dr As DataRow, ByVal sColumna As String) As Date
            Get
                Dim R As Date
                Try
                    ' A null or unreadable date returns zSQL.FechaMinima, not an error.
                    If dr.IsNull(sColumna) = True Then
                        R = zSQL.FechaMinima
                        Return R
                    End If
                    R = CDate(dr(sColumna))
                Catch ex As Exception
                    R = zSQL.FechaMinima
                End Try

                Return R

            End Get
            Set(ByVal Valor As Date)

                Try
                    dr(sColumna) = Valor
                Catch ex As Exception

                End Try
            End Set
        End Property

#End Region

#Region "Eventos TA"
        ''' <summary>
        ''' Evento al aadir una fila al TA de salida, no de Update. Aqui llamare a la conversion
        ''' </summary>
        Private Sub TaIni_FilasAdd(ByVal nf As Integer, ByVal Total As Integer, ByRef Cancelar As Boolean, ByRef sError As String) Handles TaIni.FilasAdd

            ' Total is 0 or less when the row count is unknown, so only the running count is
            ' shown.
            If Total > 0 Then
                RaiseEvent MostrarProgreso(String.Format(Traducs.Traducs.Traduc(6230), nf, Total), Cancelar)
            Else
                RaiseEvent MostrarProgreso(String.Format(Traducs.Traducs.Traduc(6231), nf), Cancelar)
            End If

            ' When a table is processed in chunks, each add event converts the rows gathered so
            ' far and then empties DTP. DTP therefore holds only the rows since the previous
            ' event. Any chunk error is passed back through sError.
            If ProcesandoTablaPorTramos Then
                sError = zProcesaDataTablePorTramos()
                DTP.Clear()
            End If

        End Sub

        Private Sub TaIni_FilasCopiadas(ByVal nf As Long, ByVal Total As Long, ByRef Cancelar As Boolean) Handles TaIni.FilasCopiadas

            If Total > 0 Then
                RaiseEvent MostrarProgreso(String.Format(Traducs.Traducs.Traduc(6233), nf, Total), Cancelar)
            Else
                RaiseEvent MostrarProgreso(String.Format(Traducs.Traducs.Traduc(6235), nf), Cancelar)
            End If

        End Sub

        Private Sub TaFin_FilasActualizadas(ByVal nf As Integer, ByVal Total As Integer, ByRef Cancelar As Boolean) Handles TaFin.FilasActualizadas
            RaiseEvent MostrarProgreso(String.Format(Traducs.Traducs.Traduc(6236), nf, Total), Cancelar)
        End Sub
#End Region

#Region "Conversiones"

        ''' <summary>
        ''' Rellena el conjunto de tablas de la version actual
        ''' </summary>
        ''' <param name="AgregarTodas">indica si se agregan todos los conceptos</param>
        Private Function zDameInfoConjuntoTablas(ByVal AgregarTodas As Boolean) As ConjuntoTablas
            ' Paso la definicion de tablas actual y no la de la version base.
            ' porque so las que se pueden a aadir restricciones que hay que tener en cuenta 
            ' para los insert. Y los tios no pueden a aadir tablas posteriormente
            Dim ct As ConjuntoTablas = Nothing
            DameEstructura(ct, AgregarTodas)
            Return ct
        End Function

        Private Function zTransformaTemporalEntreVersiones() As String

            ' lleva las dos bases de datos modificadores por objetos de tablas intermedios. 
            Dim R As String
            Dim A As String
            Dim sFecha As String
            Dim LogFichero As LogEnFichero
            Dim LogMuestra As LogEnListOfString

            Dim fechaAhora As DateTime = DateTime.Now ' Get current date and time
            sFecha = fechaAhora.ToString("yyyyMMdd-HHmmss")
            Dim sNombre = $"Conversion_{VersionIni}_{VersionFin}_{sFecha}"

            ' Warnings go both to a log file under Rutas.Logs and to an in-memory list. Only the
            ' in-memory list drives the confirmation prompt.
            LogFichero = New LogEnFichero(zClsAplicacion.Rutas.Logs, sNombre, "")
            LogMuestra = New LogEnListOfString
            ' Podemos crear un log combinando varios logs y que apliquen a todos los logs. Combinando el de la  funcion (el local y el global de la clase gen)
            LogAvisos = New LogEnListaILogs(
                 {LogFichero,
                  LogMuestra})
            ' son las dos bases de datos abiertas las que se van a transformar

            LogAvisos.Activar()

            RaiseEvent MostrarMensaje(Traducs.Traducs.Traduc(6238)) 'TRADUC: "Creacion de la base de datos para la transformacion"

            ' The conversion is written to a separate database whose name has a timestamp suffix,
            ' formatted yyyyMMdd-HHmmss. The original final name stays in BaseDatosConexion, which
            ' is later used to rename this database into place.
            Cfin.SqlBD(IndexConversion) = Cfin.BaseDatosConexion & "_Conv_" & sFecha

            A = Cfin.CrearEstructuraBD(IndexConversion) ' <-- ESTO ya borra la base de datos y pone vacia hasta las reglas

            If A <> "" Then

                R = A
                Return R

            End If

            ' Simple recovery keeps the SQL Server transaction log small during the mass inserts.
            ' It is switched back to full at the end, before the database is swapped in.
            If Not Cfin.SetRecoveryLog(ConexBdp.TipoRecoveryLog.SIMPLE, IndexConversion) Then

                R = Traducs.Traducs.Traduc(6239) 'TRADUC: "Error al poner la base de datos final en recovery por simple"
                Return R

            End If

            TaIni = New zTableAdapter(Cini.ConexSql)
            TaFin = New zTableAdapter(Cfin, IndexConversion)

            TaIni.TimeOut = 600
            TaFin.TimeOut = 600

            TaIni.MostrarMensajesError = False
            TaFin.MostrarMensajesError = False

            ' Both table lists must be loaded before the order calculation and before any
            ' zExisteTabla check reads them.
            zTablasDeLaBD(TaIni, ListaTablasIni)
            zTablasDeLaBD(TaFin, ListaTablasFin)

            A = zCalculoDelOrdenDeTablas()
            If A <> "" Then

                R = A
                Return R

            End If


            ' Pre-processing runs on the source adapter once, before any table is converted.
            PreProcesoBaseDatos(TaIni, VersionIni, VersionFin)

            For Each i As Integer In OrdenTablas

                If ListaTablas.Tablas(i).SoyTablaBD Then

                    Dim NombreTabla As String = ListaTablas.Tablas(i).NombreTabla

                    ' The Version table is never written by this loop.
                    If NombreTabla = "Version" Then

                        'no la escriboo
                    Else

                        RaiseEvent MostrarMensaje(Traducs.Traducs.Traduc(6253) + vbCrLf + NombreTabla) 'TRADUC: "Transformando la tabla 
                        ' aqui estoy obteniendo una tabla destino actualizada a la pasada como 3ir parametro

                        A = zConvierteTabla(NombreTabla)

                        If A <> "" Then

                            R = String.Format(Traducs.Traducs.Traduc(6254), NombreTabla, A)
                            Return R

                        End If

                        ' Cancellation is checked only between tables, after a table is written
                        ' and before its post-processing. A table in progress is never interrupted
                        ' here.
                        If zHayQueCancelar() Then

                            R = Traducs.Traducs.Traduc(6227) 'TRADUC: "Proceso cancelado con anterioridad por el usuario" '"Antes del postproceso de la tabla"
                            Return R

                        End If

                        PostProcesoTabla(NombreTabla, Cfin, IndexConversion, VersionIni, VersionFin)

                    End If
                End If
            Next

            ' This runs after all tables and before the warning prompt, so warnings it logs are
            ' also shown to the user.
            PostProcesoBaseDatos(Cfin, IndexConversion, VersionIni, VersionFin)

            ' LogMuestra collects every warning logged during pre-processing, the table
            ' conversions and PostProcesoBaseDatos. Any warning at all requires confirmation
            ' before the database goes back to full recovery.
            If LogMuestra.ListaLog.Count > 0 Then

                Dim Texto As String = String.Join(vbCrLf, LogMuestra.ListaLog)
                Texto += vbCrLf & vbCrLf & "¿DESEA CONTINUAR?"
                ' The default is Cancelar, so if no handler sets an answer, the conversion stops
                ' whenever there are warnings.
                Dim AvisoUsuario As TipoRespuestaUsuario = TipoRespuestaUsuario.Cancelar
                RaiseEvent MostrarAvisoConRespuesta(Texto, AvisoUsuario)

                If AvisoUsuario = TipoRespuestaUsuario.Cancelar Then
                    'cancelar proceso
                    R = Traducs.Traducs.Traduc(6227) '"Conversion cancelada por el usuario"
                    Return R
                End If

            End If

            ' esperar a que se permita pasar a full
            If Not Cfin.SetRecoveryLog(ConexBdp.TipoRecoveryLog.FULL, IndexConversion) Then

                R = Traducs.Traducs.Traduc(6261) 'TRADUC: "Error al pasar a full la base de datos de salida"
                Return R

            End If


            '       - obtencion de los ficheros externos en transformar y guardarlos en destino 
            zTransformarFicherosExternos()

            ' A is always empty here, because every earlier non-empty value has already returned.
            R = A

            Return R


        End Function

        Private Function zTransformaBdTemporalEnDefinitiva() As String
            Dim R As String
            Dim A As String
            'Vamos a crear la base de datos destino

            'Nombre de la BD final
            Dim Nombre = Cfin.BaseDatosConexion

            ' Obtener la fecha y hora actual
            Dim nombreTmp As String = "Conv_" & VersionIni & "_" & VersionFin & "_" & DateTime.Now.ToString("yyyyMMdd-HHmmss")

            ' Both backups run before anything is deleted. A failed backup therefore returns with
            ' both databases still in place.
            If CinCopiasegu Then

                RaiseEvent MostrarMensaje(Traducs.Traducs.Traduc(6262))
                'TRADUC: "Realizando copia de seguridad por defecto de la base de datos inicial"

                A = Cini.CopiaSeguridadBD(nombreTmp)

                If A <> "" Then
                    R = A
                    Return R
                End If
            End If

            If CfinCopiasegu Then

                RaiseEvent MostrarMensaje(Traducs.Traducs.Traduc(6263))
                A = Cfin.CopiaSeguridadBD(nombreTmp)

                If A <> "" Then
                    R = A
                    Return R
                End If
            End If


            If CiniBorrar Then
                RaiseEvent MostrarMensaje(Traducs.Traducs.Traduc(6264)) 'TRADUC: "Borrando la base de datos inicial"
                'No se podra borrar si hay algun otro cliente conectado  a la base de datos . 
                Cini.BorrarBaseDatos()
            End If

            ' The final database is deleted only when CfinPreBorrar is False. If that deletion
            ' fails, the process stops before the rename, and the conversion database is left
            ' under its temporary name.
            If Not CfinPreBorrar Then

                If Not Cfin.BorrarBaseDatos() Then
                    RaiseEvent MostrarMensaje(Traducs.Traducs.Traduc(6265)) 'TRADUC: "No se ha podido borrar la base final"
                    R = Traducs.Traducs.Traduc(6266)
                    Return R
                End If

            End If


            RaiseEvent MostrarMensaje(Traducs.Traducs.Traduc(6269)) 'TRADUC: "Poniendo las tablas en BD final"

            ' This renames the conversion database (IndexConversion) to the original final name
            ' captured in Nombre.
            A = Cfin.RenombrarBD(Nombre, IndexConversion)

            If A <> "" Then

                R = A
                Return R

            End If

            ' Las configuraciones ya se han copiado al crear la nueva base de datos

            R = ""
            Return R
        End Function

        Private Function zHayQueCancelar() As Boolean
            Dim Cancelar As Boolean
            ' Cancelar starts False, so with no subscriber the process is never cancelled.
            RaiseEvent ComprobarSiCancelar(Cancelar)
            Return Cancelar
        End Function


#Region "configuracion de tablas y grupos para ver el orden de transmision y conversion de las tablas"

        ''' <summary>
        ''' Configura la lista de tablas de versiones para determinar el orden de inserccion. si hay cclD, que buscar que tabla manda sobre ella 
        ''' Y eso mandara sobre las que estan bajo cclD
        ''' </summary>
        Private Function zCalculoDelOrdenDeTablas() As String
            Dim R As String

            'Primero cargamos los prerrequisitos de las tablas de versiones

            ' carga los prerrequisitos de todas las tablas que tengna prerrequisitos 
            ' de conceptos en las tablas de la lista que deben pasarse antes
            ListaTablas = zDameInfoConjuntoTablas(True)

            ' Procedemos a añadir los prerrequisitos de las tablas de cabecera a las de linea
            zPrerrequisitosCabeceraAntesQueLineas()

            ' Añadimos los prerrequisitos con respecto a la base de datos que queramos hacer, que 
            ' será lo que determine si se inserta una tabla o no
            ParametrosGlobales(Me)

            ' Añadimos los requisitos de cada cambio de restriccion referente a las transformaciones que se vayan a realizar

            zAddParametrosDeVersion()

            'una vez que estan todos vamos a ver las tablas que no tienen prerrequisitos
            ' Estas tablas son las que tienen orden 1. Marcamos en la tupla de cada una que tiene orden 1. 
            ' grabamos en una lista el orden 1
            ' Borramos en las demas tablas las tuplas que dependian de ella
            ' revisamos las tablas que faltan buscando las que ya no tienen tuplas. Ellas seran 2.

            OrdenTablas.Clear()

            Dim i As Integer

            ' ult is the last index, which is the table count minus one.
            Dim ult As Integer = ListaTablas.Tablas.GetUpperBound(0)


            i = 0

            While i <= ult

                With ListaTablas.Tablas(i)

                    If Not .Marcado Then

                        If Not .TengoPrerrequisitos Then

                            'I = la siguiente tabla para mirar si en el siguiente pase ya no tiene prerrequisitos


                            ' la marco y la borro de las prerrequistos de las demas tablas,
                            OrdenTablas.Add(i)
                            ' The name must be removed from every other table's prerequisites
                            ' before the restart. Otherwise no table depending on it could ever be
                            ' picked.
                            ListaTablas.BorrarPrerrequisito(.NombreTabla)
                            .Marcado = True
                            ' Restart from the first table after each pick. Removing this table as
                            ' a prerequisite can free tables earlier in the list, and they would
                            ' otherwise be skipped until a later pass. The loop ends only after a
                            ' full pass finds nothing unmarked without prerequisites.
                            i = 0

                        Else

                            i = i + 1

                        End If

                    Else

                        i = i + 1
                    End If
                End With
            End While

            'Si ha alguna tabla que no esta marcada - porque esta en un cliente . - se calcul el prerrequisito
            If OrdenTablas.Count <> ult + 1 Then

                ' Fewer ordered tables than defined ones means some tables still have
                ' prerequisites left, such as a cycle or a prerequisite that is never resolved.
                ' With an empty array, ult is -1 and 0 = ult + 1, so the check passes.
                R = Traducs.Traducs.Traduc(6270) ' TRADUC: "Error en la creacion del orden de tablas a transmitir"

            Else

                R = ""

            End If

            Return R

        End Function

        ''' <summary>
        ''' Los prerrequisitos de las tablas de cabecera son las tablas de cabecera de maestros.
        ''' si hay otras cabeceras las tablas de lineas tendran que ir despues de las cabeceras
        ''' IMPORTANTE: el orden en que estan las tablas es de arriba a abajo.
        ''' todas las tablas bajo la tabla Ped, sin niveles elevados, son lineas de pedidos.
        ''' </summary>
        Private Sub zPrerrequisitosCabeceraAntesQueLineas()

            'Encontramos todas las cabeceras
            Dim ult As Integer = ListaTablas.Tablas.GetUpperBound(0)

            Dim i As Integer
            Dim Custo As DefinicionTabla
            Dim Custo2 As DefinicionTabla
            Dim j As Integer

            For i = 0 To ult

                Custo = ListaTablas.Tablas(i)

                For j = i + 1 To ult

                    Custo2 = ListaTablas.Tablas(j)

                    ' This relies on list order. Each table becomes a prerequisite of every
                    ' following table with a deeper Nivel, up to the first one at the same or a
                    ' shallower level. For example, levels 0,1,2,0,1 make table 0 a prerequisite
                    ' of tables 1 and 2, table 1 of table 2, and table 3 of table 4.
                    If Custo2.Nivel <= Custo.Nivel Then Exit For

                    Custo2.AddPrerrequisito(Custo)

                Next
            Next

        End Sub

        ''' <summary>
        ''' AL addir o quitar restricciones es necesario que estan deben ir con restriccion a la insercion
        ''' y esto solo se puede producir en el proceso de insercion de conversor de versiones 
        ''' recorro todas las versiones siguientes. Veo las tablas de agrega y quito.
        ''' Allí donde haya un get3 pongo un prerrequisito para que la tabla medre deba estar creada y con esos datos
        ''' allí donde haja una resticcion  de set3 pongo un prerrequisito de que la tabla hija debe de estar creada
        ''' y con esos datos para poder insertar en ella
        ''' </summary>
        Private Sub zAddParametrosDeVersion()

            Dim i As Integer

            For i = VersionIni + 1 To VersionFin

                'Pongo las restricciones de todas las versiones anteriores
                ParametrosDeVersion(Me, i)

            Next

        End Sub

        Private Sub zTransformarFicherosExternos()

            Dim i As Integer

            For i = VersionIni + 1 To VersionFin

                TransformarFicherosExternos(Me, i)

            Next

        End Sub

#End Region

        Private Function zConvierteTabla(ByVal NombreTabla As String) As String
            Dim R As String

            ' Siempre esta limpio, reset todo y no solo clear
            DTP.Reset()
            DTP.Clear()

            DTP.PrimaryKey = Nothing
            DTP.Columns.Clear()
            DTP.TableName = NombreTabla


            ' Tables not registered with AddTransform are copied as they are. Registering with
            ' TransformarPorTramos alone has no effect, because this check comes first.
            If ListaTablasTransformar.Contains(NombreTabla) Then

                ' Siempre que hay que transformar tablas se hace utilizando un datatable. si es demasiado grande guardamos por tramos
                ' sino la guardamos escorpora cada datatable en grande. 
                If ListaTablasTransformaPorTramos.Contains(NombreTabla) AndAlso zExisteTabla(ListaTablasIni, NombreTabla) Then

                    R = zConvierteTablaProcesandoDataTablePorTramos(NombreTabla)

                Else

                    R = zConvierteTablaProcesandoDataTableCompleto(NombreTabla)

                End If

            Else

                ' tratamiento de tablas que no requieren conversion. Se copia directamente con bulk copy desde el origen al destino
                R = zConvierteTablaConBulkCopy(NombreTabla)

            End If

            Return R

        End Function

        Private Function zConvierteTablaConBulkCopy(ByVal NombreTabla As String) As String
            Dim R As String
            Dim sError As String = ""
            Dim LcIni As List(Of String) = Nothing
            Dim LcFin As List(Of String) = Nothing
            Dim MapeadoColumnas As List(Of String) = Nothing

            TaIni.IntervaloEventoCopyMasivo = 1000

            ' Desactivamos los controles, mas adelante los marcaremos para que puedan activarse el solso
            Dim Cancelar As Boolean

            RaiseEvent MostrarProgreso("", Cancelar)
            ' Si esta tabla no existe en la base de datos actual, ya no hay nada que 
            ' buscar, no hay nada que guardar
            If Not zExisteTabla(ListaTablasFin, NombreTabla) Then
                R = ""
                Return R
            End If

            ' PASO 1

            ' Si esta tabla no existe en la base de datos ORIGEN, ya no hay nada que buscar, 
            ' no hay nada que guardar y ya hemos insertado los datos por defecto.

            If Not zExisteTabla(ListaTablasIni, NombreTabla) Then
                R = ""
                Return R
            End If

            LcIni = zColumnasDeLaTabla(NombreTabla, TaIni)
            LcFin = zColumnasDeLaTabla(NombreTabla, TaFin)

            ' The column mapping is built from both column lists, so the copy does not depend on
            ' the two tables having the same column order.
            MapeadoColumnas = zMapeadoBulkCopy(LcIni, LcFin)

            TaIni.BulkCopy(NombreTabla, TaFin, "", "", MapeadoColumnas)

            ' Adapter errors are not shown by the adapter (MostrarMensajesError is False). They
            ' are read back from ErrorDescripcion after each call.
            If Not TaIni.ErrorDescripcion = "" Then sError = TaIni.ErrorDescripcion


            RaiseEvent MostrarProgreso("", Cancelar)

            R = sError
            Return R

        End Function

        Private Function zBulkCopy(ByVal Ddt As DataTable,
                   Optional LcIni As List(Of String) = Nothing,
                   Optional LcFin As List(Of String) = Nothing,
                   Optional MapeadoColumnas As List(Of String) = Nothing) As String
            Dim R As String
            Dim sError As String = ""
            Dim NombreTabla As String = Ddt.TableName

            TaFin.IntervaloEventoCopyMasivo = 1000

            ' Si esta tabla no existe en la base de datos actual, ya no hay nada que 
            ' guardar
            If Not zExisteTabla(ListaTablasFin, NombreTabla) Then
                R = ""
                Return R
            End If

            ' Obtenemos las lsitas si no estan creadas
            If LcIni Is Nothing Then LcIni = zColumnasNoNulasDeLaTabla(Ddt, NombreTabla, TaFin)
            If LcFin Is Nothing Then LcFin = zColumnasDeLaTabla(NombreTabla, TaFin)
            If MapeadoColumnas Is Nothing Then MapeadoColumnas = zMapeadoBulkCopy(LcIni, LcFin)

            TaFin.BulkCopy(Ddt, NombreTabla, MapeadoColumnas)

            If Not TaFin.ErrorDescripcion = "" Then sError = TaFin.ErrorDescripcion

            R = sError
            Return R

        End Function

        Private Function zConvierteTablaProcesandoDataTableCompleto(ByVal NombreTabla As String) As String
            Dim R As String
            Dim Cancelar As Boolean
            Dim i As Integer
            Dim lc As List(Of (String, Type)) = Nothing
            Dim sError As String = ""
            ' This must be False before the fill below. Otherwise TaIni_FilasAdd would convert and
            ' clear DTP part way through loading the whole table.
            ProcesandoTablaPorTramos = False

            ' pasos:
            ' 1- se transforman cada uno de los registros en datatable
            ' 2- una vez que hemos activado las transformaciones generamos los datos iniciales de los campos que falten
            ' y los que se transformen a mano

            'Paso 2

            TaIni.IntervaloEventoAddMasivo = 1000
            TaFin.IntervaloEventoUpdateMasivo = 100

            ' Desactivamos los controles, mas adelante los marcaremos para que puedan activarse el solso
            RaiseEvent MostrarProgreso("", Cancelar)

            ' Vemos las columnas de la transformación
            If zExisteTabla(ListaTablasFin, NombreTabla) Then

                lc = zColumnasDeLaTablaConTipo(NombreTabla, TaFin)

            End If

            ' si la tabla no existe, las rellenamos a mano a partir de la transformacion de 
            ' campos. Si la tabla existe las sacamos al datatable. Actualmente se saca el registro
            ' completo y se actualiza

            If zExisteTabla(ListaTablasIni, NombreTabla) Then

                ' The whole source row is loaded. Conversion happens in memory on DTP, not in SQL.
                TaIni.FillMasivoConversores(DTP, "*", NombreTabla, "", "", False, True, "")
                ' aqui estoy guardando los datos en DTP, que aqui es original

                ' Comprobamos errores generados en la fase anterior
                If Not TaIni.ErrorDescripcion = "" Then

                    R = TaIni.ErrorDescripcion
                    Return R

                End If
            End If

            ' Destination columns missing from the source are added with their destination types
            ' so the version transformations can fill them. Source columns absent from the
            ' destination stay in DTP.
            If Not lc Is Nothing Then

                For Each col As (String, Type) In lc

                    If Not DTP.Columns.Contains(col.Item1) Then

                        DTP.Columns.Add(col.Item1, col.Item2)

                    End If
                Next

            End If

            RaiseEvent MostrarProgreso("", Cancelar)

            'Dentro de cada tabla primero damos la actualización
            For i = VersionIni + 1 To VersionFin

                ' con un select podemos cambiar el valor default de las filas que tinen un valor específico, en lugar de la columna
                ' incluso sin necesidad de tener columna, con "select 1, 1 as columnanueva, *

                ' con un update podemos cambiar los valores  que cumplan la condicion (1=1 normalmente )de las columnas del select para cambiarlo

                Try
                    ' Actualizamos la (sub)version
                    sError = TransformacionesDeVersion(Me, DTP.TableName, DTP, i)

                Catch ex As Exception
                    ' An exception from a transformation becomes an error message with the version
                    ' number, instead of propagating out of the conversion.
                    sError = ex.Message
                End Try

                If sError IsNot Nothing AndAlso sError <> "" Then
                    R = String.Format(Traducs.Traducs.Traduc(6283) + " ", i) + sError
                    Return R
                End If

            Next i

            ' Nothing is written when the destination lacks the table (lc is Nothing) or no rows
            ' remain. In either case TablaTransformadaYGrabada is not called.
            If DTP.Rows.Count > 0 AndAlso lc IsNot Nothing Then

                ' AcceptChanges is required before SetAdded, because DataRow.SetAdded throws
                ' unless the row is Unchanged. It also drops the rows that the version
                ' transformations deleted, and it folds their edits into plain rows, so the loop
                ' below can mark every row that remains as Added for the bulk copy.
                DTP.AcceptChanges()

                ' Select with no filter returns a snapshot array of all current rows. Rows deleted
                ' earlier are already gone after AcceptChanges.
                Dim DFila() As DataRow = DTP.Select

                For I = 0 To DFila.Length - 1
                    DFila(I).SetAdded()
                Next

                Dim LcFin = ConvertirListaNombre(lc)

                ' LcIni is passed as Nothing so zBulkCopy derives it from the non-null columns of
                ' DTP, and builds the mapping from that.
                sError = zBulkCopy(DTP, Nothing, LcFin, Nothing)

                If sError IsNot Nothing AndAlso sError <> "" Then

                    R = String.Format("ERROR AL ESCRIBIR LA TABLA {0} ", NombreTabla) + sError
                    Return R

                End If

                Try
                    ' This post-write hook runs only after a successful write and receives the
                    ' starting version, not the final one.
                    sError = TablaTransformadaYGrabada(Me, DTP.TableName, DTP, VersionIni)
                Catch ex As Exception
                    sError = ex.Message
                End Try

                If sError IsNot Nothing AndAlso sError <> "" Then

                    R = String.Format("ERROR AL POSTPROCESAR LA TABLA {0} ", NombreTabla) + sError
                    Return R

                End If

            End If

            RaiseEvent MostrarProgreso("", Cancelar)

            ' At this point sError is empty or Nothing. VB string comparison treats Nothing as
            ' equal to "", so callers read either one as success.
            R = sError

            Return R

        End Function

#End Region ' funciones de conversion de versiones ixverendas en esta clase 

    End Class



End Class
