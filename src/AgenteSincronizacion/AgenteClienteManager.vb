Imports RecursosComunes

''' <summary>
''' Clase con métodos para gestionar la parte cliente de los AGENTES DE SINCRONIZACIÓN
''' </summary>
Public Class AgenteClienteManager

    '#############################################################################################################
    '===> GESTIÓN COMUNICACIÓN - SINCRONIZACIÓN: ENVÍOS

    ''' <summary>
    ''' DEVUELVE LA CONEXIÓN CON EL AGENTE CENTRAL MAS ACTUAL AÑADIENDO LO QUE HAYA NUEVO EN LA BASE DE DATOS 
    ''' LOCAL, PERO SIN BORRAR LO QUE NO EXISTE EN ESTA ÚLTIMA.
    ''' </summary>
    ''' <param name="AgenteCentralRemotoDireccion">Dirección de la máquina del agente central</param>
    ''' <param name="TokenAcceso">Token de acceso al agente central</param>
    ''' <returns>"" Si todo OK; sino mensaje de error.</returns>
    Private Shared ObjetoBloqueoSincronizaConAgenteCentral As New Object
    ''' <summary>
    ''' The lock is Shared, so a second synchronization from any caller waits until the current one
    ''' finishes. Two runs therefore never download into or delete the same folders at the same
    ''' time. The connection test does not take this lock.
    ''' </summary>
    Public Shared Function SincronizaConAgenteCentral(ByVal AgenteCentralRemotoDireccion As String, ByVal TokenAcceso As String) As String
        SyncLock ObjetoBloqueoSincronizaConAgenteCentral
            ' Returning from inside SyncLock still releases the lock, including when an exception
            ' propagates.
            Return SincronizaConAgenteCentral_NoReentrante(AgenteCentralRemotoDireccion, TokenAcceso)
        End SyncLock
    End Function
    '---> Función controlada por un bloqueo impidiendo que haya varias llamadas de forma simultánea
    Private Shared Function SincronizaConAgenteCentral_NoReentrante(ByVal AgenteCentralRemotoDireccion As String, ByVal TokenAcceso As String) As String

        '---> Obtener command caller
        Using _CC As ICommandCaller = MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentralRemoto(AgenteCentralRemotoDireccion)
        ' A missing command caller reports the same text as a socket that could not connect, so
        ' callers cannot tell the two apart.
        If _CC Is Nothing Then
            Return "NO SE HA PODIDO CONECTAR CON EL AGENTE CENTRAL REMOTO"
        End If

        '---> Usar Command Call Session
        Using _Sesion As ICommandCallSession = _CC.GetInvoker()

            '---> Comprobar si ha podido conectar con el socket
            If _Sesion IsNot Nothing AndAlso _Sesion.IsConnected() Then

                ' The Finally sends the close command on every path inside this block: success,
                ' access refusal and exception.
                Try
                    '---> Control de acceso
                    Dim CadError As String = CmdAccessControl.CheckAccess(_Sesion, TokenAcceso)
                    ' On an access refusal nothing is synchronized. The refusal text is returned
                    ' unchanged, and the Finally still closes the session.
                    If CadError <> "" Then Return CadError

                    '---> Sincronizar Publicaciones (añadir las que faltan)
                    Dim Resultado1 As String = SincronizaPublicacionesTodasAgrupaciones(_Sesion)

                    '---> Sincronizar Envíos de datos (añadir los que faltan)
                    Dim Resultado2 As String = SincronizaEnvios(_Sesion)

                    '---> Resultado general.
                    If Resultado1 <> "" AndAlso Resultado2 <> "" Then
                        '---> Error general:
                        Return "ERROR AL SINCRONIZAR PUBLICACIONES: " & Resultado1 & vbCrLf & "ERROR AL SINCRONIZAR ENVÍOS: " & Resultado2
                    ElseIf Resultado1 <> "" Then
                        ' Both halves always run even when publications fail. Each error text is
                        ' prefixed so the caller can tell which half produced it.
                        Return "ERROR AL SINCRONIZAR PUBLICACIONES: " & Resultado1
                    ElseIf Resultado2 <> "" Then
                        Return "ERROR AL SINCRONIZAR ENVÍOS: " & Resultado2
                    End If

                Catch ex As Exception
                    ' An exception anywhere in either half ends the whole run here. Work already
                    ' done locally, such as downloads and deletions, is not undone.
                    Return "EXCEPCIÓN: " & ex.Message

                Finally
                    '---> Forzar el cierre de conexón
                    CierraConexionDesdeServer(_Sesion)
                End Try

            Else
                Return "NO SE HA PODIDO CONECTAR CON EL AGENTE CENTRAL REMOTO"
            End If

        End Using
        End Using

        ' Reached only when both halves returned "".
        Return ""

    End Function

    ''' <summary>
    ''' Comprobar la conexión con el agente central remoto.
    ''' </summary>
    ''' <param name="AgenteCentralRemotoDireccion">Dirección de la máquina del agente central</param>
    ''' <param name="TokenAcceso">Token de acceso al agente central</param>
    ''' <returns>"" Si todo OK; sino mensaje de error.</returns>
    Public Shared Function TestConexionAgenteCentralRemoto(ByVal AgenteCentralRemotoDireccion As String, ByVal TokenAcceso As String) As String

        '---> Obtener command caller
        Using _CC As ICommandCaller = MiAplicacion.Instancia.ObtenerCommandCallerAgenteCentralRemoto(AgenteCentralRemotoDireccion)
            If _CC Is Nothing Then
                Return "NO SE HA PODIDO CONECTAR CON EL AGENTE CENTRAL REMOTO"
            End If

            '---> Usar Command Call Session
            Using _Sesion As ICommandCallSession = _CC.GetInvoker()

                '---> Comprobar si ha podido conectar con el socket
                If _Sesion IsNot Nothing AndAlso _Sesion.IsConnected() Then
                    ' The close command is sent whether or not access was granted. "" means
                    ' reachable and accepted.
                    Dim StrErr As String = CmdAccessControl.CheckAccess(_Sesion, TokenAcceso)
                    CierraConexionDesdeServer(_Sesion)
                    Return StrErr

                Else
                    Return "NO SE HA PODIDO CONECTAR CON EL AGENTE CENTRAL REMOTO"
                End If

            End Using
        End Using

    End Function

    '---> Cerrar la sesión
    Private Shared Function CierraConexionDesdeServer(ByVal Sesion As ICommandCallSession) As String
        ' Comando is left blank on the close command; its CadenaError is returned, but the
        ' synchronization path ignores it.
        Dim CmdCerrarConexion As New CmdDTO103_CloseConnection
        CmdCerrarConexion.Comando = ""
        Sesion.Invoke(CmdCerrarConexion)
        Return CmdCerrarConexion.CadenaError
    End Function

    '#############################################################################################################
    '===> GESTIÓN COMUNICACIÓN - SINCRONIZACIÓN: ENVÍOS

    ''' <summary>
    ''' Añade a las carpetas que no existen.
    ''' </summary>
    ''' <param name="Sesion">Sesión activa</param>
    ''' <returns>"" Si todo OK; sino mensaje de error.</returns>
    Private Shared Function SincronizaEnvios(ByVal Sesion As ICommandCallSession) As String
        '========================================================================
        Dim StrLista As String = ""

        '---> Obtener lista local de envíos
        Dim ListaL As List(Of BD_Envio) = MiAplicacion.Instancia.BaseDatos.ClienteListaEnviosTotal()

        '---> Crear conjunto de Marcas / Apps / Empresas
        Dim ConjuntoAgrupaciones As CmdBdpParamHeaderSets = GeneraAgrupacionesSincronizacion(ListaL)

        '---> Iterar por cada grupo
        For Each Grupo As CmdBdpParamHeader In ConjuntoAgrupaciones.GetIterator()

            '---> Lista de envíos local por Grupo
            Dim ListaLGrupo As List(Of BD_Envio) = FiltrarListaPorGrupo(Grupo, ListaL)

            '---> Sincroniza cada grupo independientemente
            Dim Resultado As String = SincronizaEnviosUnaAgrupacion(Sesion, ListaLGrupo)
            ' Groups come only from local submissions, so only groups with something local are
            ' visited. A failing group does not stop the rest; each message ends with a line
            ' break.
            If Resultado <> "" Then StrLista = StrLista & Resultado & vbCrLf

        Next

        '---> Resultado
        Return StrLista
        '========================================================================
    End Function

    ''' <summary>
    ''' Añade a la nube un envío de datos
    ''' </summary>
    ''' <param name="Sesion">Sesión activa</param>
    ''' <param name="ListaEnviosPorGrupo">Lista de envíosparticular</param>
    ''' <returns>"" Si todo OK; sino mensaje de error.</returns>
    Private Shared Function SincronizaEnviosUnaAgrupacion(ByVal Sesion As ICommandCallSession,
                                                ByVal ListaEnviosPorGrupo As List(Of BD_Envio)) As String
        '========================================================================
        Dim StrLista As String = ""
        ' Reused for each submission; only non-empty results are accumulated.
        Dim Resultado As String = ""

        '---> Iterar por el conjunto de envíos desde el mas antiguo al mas actual
        For Each ElemLocal As BD_Envio In ListaEnviosPorGrupo.OrderBy(Function(x) x.FechaEnvio)

            '---> Sincronizar con la central
            Resultado = AgenteCentralManager.SubirVentas(Sesion, ElemLocal)
            ' Every local submission in the group goes to SubirVentas on each run, oldest
            ' FechaEnvio first. An exception from SubirVentas is not caught here and ends the
            ' whole synchronization through the outer handler.
            If Resultado <> "" Then StrLista = StrLista & Resultado & vbCrLf
        Next

        '---> Devolver resultado (vacío si TODO OK)
        Return StrLista
        '========================================================================
    End Function

    '---> Obtener elemento dentro de la lista a partir de la propiedad GUID.
    Private Shared Function ElementoConGuid(ByVal ListaIn As List(Of BD_Envio), ByVal sGUID As String) As BD_Envio
        '===========================================================================
        For Each elem As BD_Envio In ListaIn
            ' First match wins; later records with the same GUID are never returned.
            If elem.GUID = sGUID Then Return elem
        Next
        ' Nothing means the GUID is absent from the list, and callers treat that as "missing on
        ' this side".
        Return Nothing
        '===========================================================================
    End Function

    '---> Obtener lista filtrada por grupo
    Private Shared Function FiltrarListaPorGrupo(ByVal Grupo As CmdBdpParamHeader, ByVal ListaIn As List(Of BD_Envio)) As List(Of BD_Envio)
        '================================================================================
        Dim ListaEnviosPorGrupo As New List(Of BD_Envio)
        For Each elem As BD_Envio In ListaIn
            ' Marca and Aplicacion match case-insensitively, while Empresa must be equal. A record
            ' with a null Marca or Aplicacion throws here.
            If elem.Marca.ToUpperInvariant() = Grupo.Marca.ToUpperInvariant() AndAlso
               elem.Aplicacion.ToUpperInvariant() = Grupo.Aplicacion.ToUpperInvariant() AndAlso
               elem.Empresa = Grupo.Empresa Then
                ListaEnviosPorGrupo.Add(elem)
            End If
        Next
        Return ListaEnviosPorGrupo
        '================================================================================
    End Function

    '#############################################################################################################
    '===> GESTIÓN COMUNICACIÓN - SINCRONIZACIÓN: PUBLICACIONES

    '---> Generar conjunto Marca/App/Empresa a partir de una lista de publicaciones (añade sin repetir)
    Private Shared Function GeneraAgrupacionesSincronizacion(ByVal ParamArray ConjuntoListasPublicaciones() As List(Of BD_Envio)) As CmdBdpParamHeaderSets
        '==================================================================================================
        Dim ConjuntoAgrupaciones As New CmdBdpParamHeaderSets()

        '---> Añadir agrupaciones.
        For Each ListaPublicaciones As List(Of BD_Envio) In ConjuntoListasPublicaciones
            ' Every record contributes its Marca/Aplicacion/Empresa triple to the set.
            For Each reg As BD_Envio In ListaPublicaciones
                ConjuntoAgrupaciones.Add(reg.Marca, reg.Aplicacion, reg.Empresa)
            Next
        Next
        Return ConjuntoAgrupaciones
        '==================================================================================================
    End Function

    ''' <summary>
    ''' Descargar las que faltan
    ''' BORRAR LAS QUE NO EXIISTEN EN EL CENTRAL
    ''' </summary>
    ''' <param name="Sesion">Sesión activa</param>
    ''' <returns>"" Si todo OK; sino mensaje de error.</returns>
    Private Shared Function SincronizaPublicacionesTodasAgrupaciones(ByVal Sesion As ICommandCallSession) As String
        '===================================================================================================
        '---> Obtener lista de publicaciones remota
        '---> Obtener lista de Publicaciones desde el central
        Dim CadenaErrorYaviso As String = ""
        Dim ParamEnvioCmd As New CmdBdpParamHeader("", "", 0)
        ' A blank header requests the remote list once; it is split into groups locally below.
        Dim ListaP As List(Of BD_Publicacion) = CmdAgenteCentralCaller.ListaPublicaciones(Sesion, ParamEnvioCmd, CadenaErrorYaviso)
        ' Any error or warning from the remote listing aborts before local data is touched.
        ' Without this, an unavailable list would look empty and every local publication would be
        ' deleted below.
        If CadenaErrorYaviso <> "" Then Return CadenaErrorYaviso

        '---> Obtener lista local de publicaciones
        Dim ListaL As List(Of BD_Publicacion) = MiAplicacion.Instancia.BaseDatos.ClienteListaPublicacionesTotal()

        '---> Crear conjunto de Marcas / Apps / Empresas
        Dim ConjuntoAgrupaciones As CmdBdpParamHeaderSets = GeneraAgrupacionesSincronizacion(ListaP, ListaL)

        '---> Iterar por cada grupo
        For Each Grupo As CmdBdpParamHeader In ConjuntoAgrupaciones.GetIterator()

            '---> Lista de publicaiones remota por Grupo
            Dim ListaPGrupo As List(Of BD_Publicacion) = FiltrarListaPorGrupo(Grupo, ListaP)

            '---> Lista de publicaciones local por Grupo
            Dim ListaLGrupo As List(Of BD_Publicacion) = FiltrarListaPorGrupo(Grupo, ListaL)

            '---> Sincroniza cada grupo independientemente
            Dim Resultado As String = SincronizaPublicacionesUnaAgrupacion(Sesion, Grupo, ListaPGrupo, ListaLGrupo)
            ' Groups come from the remote and local lists together, so a group that exists only
            ' locally is still visited and its publications removed.
            If Resultado <> "" Then CadenaErrorYaviso = CadenaErrorYaviso & Resultado & vbCrLf

        Next

        '---> Resultado
        Return CadenaErrorYaviso
        '===================================================================================================
    End Function

    ''' <summary>
    ''' Descargar las que faltan
    ''' BORRAR LAS QUE NO EXIISTEN EN EL CENTRAL
    ''' </summary>
    ''' <param name="Sesion">Sesión activa</param>
    ''' <param name="Grupo">Grupo a sincronizar</param>
    ''' <param name="ListaCentralGrupo">Lista de publicaciones en el central</param>
    ''' <param name="ListaClienteGrupo">Lista de publicaciones en el cliente.</param>
    ''' <returns>"" Si todo OK; sino mensaje de error.</returns>
    Private Shared Function SincronizaPublicacionesUnaAgrupacion(ByVal Sesion As ICommandCallSession,
                                                ByVal Grupo As CmdBdpParamHeader,
                                                ByVal ListaCentralGrupo As List(Of BD_Publicacion),
                                                ByVal ListaClienteGrupo As List(Of BD_Publicacion)) As String
        '=====================================================================================================
        Dim StrLista As String = ""

        '---------------------------------------------------------------------------------------------
        '---> DESCARGAR AQUELLOS ARCHIVOS QUE NO EXISTAN EN EL CLIENTE Y EXISTAN EN EL CENTRAL
        For Each PG As BD_Publicacion In ListaCentralGrupo.OrderBy(Function(x) x.FechaPublicacion)
            ' Each publication has its own handler, so one failed download does not stop the
            ' others. The local record is inserted only after the download, so a failure leaves no
            ' record and the next run tries again.
            Try
                '---> Comprobar si tenemos en el cliente la publicación del servidor (dato extraído de la nube)
                Dim RegPublicacionClienteDestino As BD_Publicacion = ElementoConGuid(ListaClienteGrupo, PG.GUID)
                ' Matching is by GUID only. A publication already held locally is never downloaded
                ' again, even if its other fields differ remotely.
                If RegPublicacionClienteDestino IsNot Nothing Then
                    '---> Si ya existe en el cliente no hacer nada.
                    Continue For
                End If

                '---> No existe en el cliente

                '---> Comprobar si existe el directorio del filesystem (borrar si existe)
                Dim TipoExtendido As String = MiAplicacion.Instancia.TipoPublicacionExtendida(PG.TipoPublicacion)
                ' The target folder depends on the group, VersionDatos, FechaPublicacion and the
                ' extended type. Two publications sharing all of these resolve to the same folder.
                Dim DirectorioDestino As String = MiAplicacion.Instancia.ComponerCarpetaMovimientos(MiAplicacion.DirectorioPublicacionesEnCliente, Grupo.Marca, Grupo.Aplicacion, Grupo.Empresa, PG.VersionDatos, PG.FechaPublicacion, 0, TipoExtendido)
                ' Clears leftovers, for example from an earlier failed attempt, so the download
                ' starts from an empty folder.
                FileSystemUtils.BorrarCarpetaySubcarpetas(DirectorioDestino)

                '---> Descargar la publicación
                Dim ErrorDescarga As String = CmdAgenteCentralCaller.DescargarPublicacion(Sesion, PG.DirectorioDatosLocal, DirectorioDestino)
                If ErrorDescarga <> "" Then StrLista = StrLista & ErrorDescarga & vbCrLf : Continue For

                '---> Crear un clon con un valor nuevo de PublicationFolderPath
                Dim RegNuevo As BD_Publicacion = PG.ClonadoSuperficial()
                ' The remote DirectorioDatosLocal was the source path on the central; the clone
                ' keeps the remote fields but points at the local copy.
                RegNuevo.DirectorioDatosLocal = DirectorioDestino

                '---> Añadir en la base de datos local
                MiAplicacion.Instancia.BaseDatos.ClienteInsertPublicacion(RegNuevo)

            Catch ex As Exception
                ' Exception messages accumulate; the loop continues with the next publication.
                StrLista = StrLista & "EXCEPCIÓN: " & ex.Message & vbCrLf
            End Try

        Next

        '---------------------------------------------------------------------------------------------
        '---> BORRAR LOS DIRECTORIOS QUE NO EXISTAN EN LA NUBE
        For Each PL As BD_Publicacion In ListaClienteGrupo.OrderBy(Function(x) x.FechaPublicacion)

            '---> Comprobar si tenemos en el cliente la publicación del servidor (dato extraído de la nube)
            Dim RegPublicacionClienteDestino As BD_Publicacion = ElementoConGuid(ListaCentralGrupo, PL.GUID)
            ' Local publications whose GUID the central no longer lists are removed, folder first
            ' and then record. If the folder deletion throws, the record stays and is retried on
            ' the next run.
            If RegPublicacionClienteDestino IsNot Nothing Then
                Continue For
            End If

            '---> No existe en el central
            Try
                '---> Comprobar si existe el directorio del filesystem (borrar si existe)
                FileSystemUtils.BorrarCarpetaySubcarpetas(PL.DirectorioDatosLocal)

                '---> Borrar de la base de datos local
                Dim StrE As String = MiAplicacion.Instancia.BaseDatos.ClienteBorrarPublicacion(PL.Id)
                ' A database error text is collected rather than thrown.
                If StrE <> "" Then StrLista = StrLista & StrE & vbCrLf

            Catch ex As Exception
                StrLista = StrLista & "EXCEPCIÓN: " & ex.Message & vbCrLf
            End Try

        Next

        '---> Devolver resultado (vacío si TODO OK)
        Return StrLista
        '=====================================================================================================
    End Function

    '---> Obtener elemento dentro de la lista a partir de la propiedad GUID.
    Private Shared Function ElementoConGuid(ByVal ListaIn As List(Of BD_Publicacion), ByVal sGUID As String) As BD_Publicacion
        '===========================================================================
        For Each elem As BD_Publicacion In ListaIn
            ' First match wins; Nothing when absent.
            If elem.GUID = sGUID Then Return elem
        Next
        Return Nothing
        '===========================================================================
    End Function

    '---> Obtener lista filtrada por grupo
    Private Shared Function FiltrarListaPorGrupo(ByVal Grupo As CmdBdpParamHeader, ByVal ListaIn As List(Of BD_Publicacion)) As List(Of BD_Publicacion)
        '================================================================================
        Dim ListaPorGrupo As New List(Of BD_Publicacion)
        ' Same matching rule as for submissions: case-insensitive Marca and Aplicacion, exact
        ' Empresa.
        For Each elem As BD_Publicacion In ListaIn
            If elem.Marca.ToUpperInvariant() = Grupo.Marca.ToUpperInvariant() AndAlso
               elem.Aplicacion.ToUpperInvariant() = Grupo.Aplicacion.ToUpperInvariant() AndAlso
               elem.Empresa = Grupo.Empresa Then
                ListaPorGrupo.Add(elem)
            End If
        Next
        Return ListaPorGrupo
        '================================================================================
    End Function

    '---> Generar conjunto Marca/App/Empresa a partir de una lista de publicaciones (añade sin repetir)
    Private Shared Function GeneraAgrupacionesSincronizacion(ByVal ParamArray ConjuntoListasPublicaciones() As List(Of BD_Publicacion)) As CmdBdpParamHeaderSets

        '---> Conjunto de agrupaciones
        Dim ConjuntoAgrupaciones As New CmdBdpParamHeaderSets()

        '---> Añadir agrupaciones.
        For Each ListaPublicaciones As List(Of BD_Publicacion) In ConjuntoListasPublicaciones
            For Each reg As BD_Publicacion In ListaPublicaciones
                ' Remote and local lists both feed one set, so a triple present on either side
                ' becomes a group.
                ConjuntoAgrupaciones.Add(reg.Marca, reg.Aplicacion, reg.Empresa)
            Next
        Next
        Return ConjuntoAgrupaciones

    End Function

End Class
