Imports RecursosComunes.Community

''' <summary>
''' CLIENTE. Resetear la base de datos del cliente eliminando tanto los 
''' publicaciones y envíos en esta base de datos como en tdos los archivos fisicos.
''' </summary>
Public Class CmdExe008_ClienteResetearBaseDatos
    Inherits CmdDTO008_ClienteResetearBaseDatos
    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)

        '===========================================================================================
        Me.CadenaError = ""
        ' Scope is a single Marca/Aplicacion/Empresa group. Files go before records in each
        ' section, so a failed folder deletion leaves its record listed.
        Try

            '---> Parámetros de Marca / Aplicación / Empresa
            Dim RegistroAgrupacion As New CmdBdpParamHeader(Me.Marca, Me.Aplicacion, Me.Empresa)

            '------------------------------------------------------------------------------------
            '---> SECCIÓN 1: BORRAR REGISTROS DE ENVIOS Y SUS ARCHIVOS ASOCIADOS.

            '---> Obtener lista de registros
            Dim Lista1 As List(Of BD_Envio) = MiAplicacion.Instancia.BaseDatos.ClienteListaEnvios(RegistroAgrupacion)

            '---> Borrarla (primero elimina el directorio y despúes el registro en la base de datos)
            For Each RegBorrar As BD_Envio In Lista1

                '---> CARPETAS INDIVIDUALES
                FileSystemUtils.BorrarCarpetaySubcarpetas(RegBorrar.DirectorioDatosLocal)

                '---> Registros de la base de datos
                MiAplicacion.Instancia.BaseDatos.ClienteBorrarEnvio(RegBorrar.Id)
            Next

            '------------------------------------------------------------------------------------
            '---> SECCIÓN 2: BORRAR REGISTROS DE PUBLICACIÓN Y SUS ARCHIVOS ASOCIADOS.

            '---> Obtener lista de registros
            Dim Lista2 As List(Of BD_Publicacion) = MiAplicacion.Instancia.BaseDatos.ClienteListaPublicaciones(RegistroAgrupacion)

            '---> Borrarla (primero elimina el directorio y despúes el registro en la base de datos)
            For Each RegBorrar As BD_Publicacion In Lista2

                '---> CARPETAS INDIVIDUALES
                FileSystemUtils.BorrarCarpetaySubcarpetas(RegBorrar.DirectorioDatosLocal)

                '---> Registros de la base de datos
                MiAplicacion.Instancia.BaseDatos.ClienteBorrarPublicacion(RegBorrar.Id)

            Next

            '------------------------------------------------------------------------------------
            '---> SECCIÓN 3: BORRAR REGISTROS DE SINCRONIZACIÓN.

            '---> Obtener lista de registros
            Dim Lista3 As List(Of BD_SyncTerminal) = MiAplicacion.Instancia.BaseDatos.ClienteListaSyncTerminal(RegistroAgrupacion)

            '---> Borrarla
            For Each RegBorrar As BD_SyncTerminal In Lista3
                ' Synchronization records have no folders, so only the database entry is removed.
                MiAplicacion.Instancia.BaseDatos.ClienteBorrarSyncTerminal(RegBorrar.Id)
            Next

        Catch ex As Exception
            ' The first exception stops the reset. Deletions already made stay, and the remaining
            ' sections are skipped. Results of the individual database deletions are not checked.
            Me.CadenaError = ex.Message()
        End Try
        '===========================================================================================

    End Sub
End Class
