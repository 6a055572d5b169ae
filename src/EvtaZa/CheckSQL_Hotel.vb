Imports RenroRo
Imports BelsaNor
Imports Enumeraciones

''' <summary>
''' Prerequisite check for the hotel SQL Express instance. It passes only when the Renverel instance
''' exists at version 2012 or later, and its action installs only the 2012 x86 package.
''' </summary>
Public Class CheckSQL_Hotel : Inherits CheckBase

    Private _RutaRecursoSQL2012 As String
    Private ExisteSqlRenverelService As Boolean
    Private SqlRenverelServiceOn As Boolean
    Private VersionSQL As Integer
    
    Public Sub New()
        MyBase.New()
        _Descripcion = "SQL Server Express"
        _Tipo = TipoCheck.Prerequisito
        ' Prerequisito asociado
        _RutaRecursoSQL2012 = InstaladorConfig.PathPrerrequisitos & "\sqlexpress\SQLEXPR_x86_ENU.exe"
        
    End Sub

    ''' <summary>
    ''' The action is offered only when the 2012 installer file is on disk.
    ''' </summary>
    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = True
        ' Comprobar si encuentro el recurso en el disco
        If Not My.Computer.FileSystem.FileExists(_RutaRecursoSQL2012) Then
            _TieneAccionDisponible = False
        End If
    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        ' IMPORTANTE: En la llamada a miAccionInstalacionSQL, la propiedad MinimaVersion o es 00 (cualquiera), o se pasa la MinimaVersion cuando
        '             desde el Menú principal el usuario ha forzado la instalación y se ha comprobado que no hay reinicios pendientes en Windows
        ' IMPORTANTÍSIMO: Aumentar a MinimaVersion () cada vez que se haga un release cuyo provisioning solamente acepta el upgrade en SQLExpress

        Dim infoline As String = ""

        ' Sobre todo este punto, véase el comentario del documento ANEXO-01-GRÁFICOS DE FLUJO.pdf que está en la documentación Git
        If ExisteSqlRenverelService AndAlso VersionSQL < 2012 Then
            ' These fields are filled by RealizarCheck, which must run first. An instance older
            ' than 2012 stops the action before the installer starts.
            infoline = "EXISTE UNA INSTANCIA SQL DE BDPSOFTWARE, PERO CON UNA VERSIÓN DE SQL PREVIA A LA 2012. LA INSTALACIÓN NO PUEDE CONTINUAR."
            LanzarEventoInfoFinalInstalacion(infoline)
            Return False
        End If

        LanzarEventoInfoInicioInstalacion("Instalando instancia SQL Express...", "Tiempo aprox. 5-15 min.")

        ' Fórzame comprobar a la vuelta, pues me puede valer que el usuario haya reiniciado la máquina
        _PruebaSuperada = False

        Dim RebootNeeded As Boolean
        Dim MinimaVersion As Integer = 2012
        Dim RutaRecurso As String = _RutaRecursoSQL2012
        ' An empty return is treated as success. RebootNeeded is read back after this call and is
        ' not set anywhere else.
        infoline = VeldeTia.AccionSQL.InstalarSQL(RutaRecurso, MinimaVersion, RebootNeeded, InstaladorConfig.DirectorioSetup, InstaladorConfig.DirectorioSalida, My.Resources.ConfiguraciónSQLPuertosTPC_Log)
        If infoline <> "" Then
            infoline = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, infoline)
        Else
            ' A successful install that needs a restart still reports a message and returns False,
            ' so the check is run again after the reboot.
            If RebootNeeded Then
                infoline = String.Format("LA INSTALACIÓN DE {0} HA FINALIZADO CORRECTAMENTE. DEBE REINICIAR LA MÁQUINA ANTES DE PODER CONTINUAR CON LA INSTALACIÓN", _Descripcion)
            Else
                _PruebaSuperada = True

            End If
        End If

        LanzarEventoInfoFinalInstalacion(infoline)

        Return _PruebaSuperada
    End Function

    Public Overrides Sub RealizarCheck()

        SqlRenverelServiceOn = InfoSQL.InstanciaRenverelSoftwareActiva(ExisteSqlRenverelService)
        ' The version is compared as a year number, e.g. 2012, not as a build string.
        VersionSQL = BelsaNor.InfoSQL.VersionSQL()

        ' Comprobación general (NO BasarSe en la comprobación de RebootNeeded sino en la comprobación de InstalacionDesatendidaOK ...
        ' ... ya que el usuario puede haber reiniciado la máquina =  la comprobación del dichoso RebootNeeded NO sirve) ...
        '	... o en la comprobación de ExisteSqlService_RenverelSoftware y VersionSQL de SQL >= 2012 para el caso que nos atañe (porque puede ser ...
        '	una actualización desde una instancia SQL de RenverelSoftware previa con VersionSQL >= 2012 )

        ' Véase el documento INFO_GENERAL/ANEXO 01 - Conflictos con SQLServer_EXPRESS.docx (están contemplados todos los posibles casos que pueden darse)
        ' y véase el documento INFO_GENERAL/ANEXO 02 - Conflictos con SQLServer_EXPRESS.docx donde se muestra en un gráfico de flujo y con una tabla 
        ' cómo se obtiene el valor de "PuedoInstalarSQLRenverelSoftware"

        _PruebaSuperada = False
        ' RebootNeeded is not used here because the user may already have restarted. An existing
        ' instance at 2012 or later also covers upgrades from an earlier Renverel instance.
        If ExisteSqlRenverelService AndAlso VersionSQL >= 2012 Then
            _PruebaSuperada = True
        End If

    End Sub

End Class
