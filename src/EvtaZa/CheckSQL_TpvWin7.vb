Imports BelsaNor
Imports Enumeraciones

''' <summary>
''' Prerequisite check for the POS SQL Express instance. It can install either the 2012 or the 2019
''' package.
''' </summary>
Public Class CheckSQL_TpvWin7 : Inherits CheckBase

    Private _RutaRecursoSQL2012 As String
    Private _RutaRecursoSQL2019 As String

    Public Sub New()
        MyBase.New()
        _Descripcion = "SQL Server Express"
        _Tipo = TipoCheck.Prerequisito
        ' Prerequisito asociado
        _RutaRecursoSQL2012 = InstaladorConfig.PathPrerrequisitos & "\sqlexpress\SQLEXPR_x86_ENU.exe"
        _RutaRecursoSQL2019 = InstaladorConfig.PathPrerrequisitos & "\sqlexpress\es_sql_server_2019_express_x64_5b73bf63.exe"
    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = True
        ' Comprobar si encuentro el recurso en el disco
        If Not My.Computer.FileSystem.FileExists(_RutaRecursoSQL2012) Then
            _TieneAccionDisponible = False
        End If
        ' The action needs both installer files on disk, whichever engine is chosen later.
        If Not My.Computer.FileSystem.FileExists(_RutaRecursoSQL2019) Then
            _TieneAccionDisponible = False
        End If
    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        ' IMPORTANTE: En la llamada a miAccionInstalacionSQL, la propiedad MinimaVersion o es 00 (cualquiera), o se pasa la MinimaVersion cuando
        '             desde el Menú principal el usuario ha forzado la instalación y se ha comprobado que no hay reinicios pendientes en Windows
        ' IMPORTANTÍSIMO: Aumentar a MinimaVersion () cada vez que se haga un release cuyo provisioning solamente acepta el upgrade en SQLExpress

        Dim infoline As String = ""

        LanzarEventoInfoInicioInstalacion("Instalando instancia SQL Express...", "Tiempo aprox. 5-15 min.")

        ' Fórzame comprobar a la vuelta, pues me puede valer que el usuario haya reiniciado la máquina
        _PruebaSuperada = False

        Dim RebootNeeded As Boolean
        Dim minimosMotoresVersionSQL = BelsaNor.InfoSQL.MotoresSqlInstalablesMinWin7()
        ' An empty list means no install is attempted. The action reports that no engine could be
        ' chosen and returns False.
        If minimosMotoresVersionSQL.Count > 0 Then
            Dim MinimaVersion As Integer
            Dim RutaRecurso = ""
            If minimosMotoresVersionSQL.Count = 1 Then
                ' Existe sólo una
                MinimaVersion = minimosMotoresVersionSQL(0)
            Else
                ' With two or more engines, the second entry is the default and is handed to the
                ' engine selector screen. Whatever MinimaVersion holds after that call decides the
                ' package.
                MinimaVersion = minimosMotoresVersionSQL(1)
                LanzarElegirMotorSQL(MinimaVersion, PantallaSelectorMotorSQL.MinimoWin7)
            End If
            ' Only 2012 and 2019 map to a file. Any other value leaves RutaRecurso empty and still
            ' reaches InstalarSQL.
            If MinimaVersion = 2012 Then
                RutaRecurso = _RutaRecursoSQL2012
            End If
            If MinimaVersion = 2019 Then
                RutaRecurso = _RutaRecursoSQL2019
            End If

            infoline = VeldeTia.AccionSQL.InstalarSQL(RutaRecurso, MinimaVersion, RebootNeeded, InstaladorConfig.DirectorioSetup, InstaladorConfig.DirectorioSalida, My.Resources.ConfiguraciónSQLPuertosTPC_Log)

            If infoline <> "" Then
                infoline = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, infoline)
            Else
                ' A successful install that needs a restart returns False, so the check is run
                ' again after the reboot.
                If RebootNeeded Then
                    infoline = String.Format("LA INSTALACIÓN DE {0} HA FINALIZADO CORRECTAMENTE. DEBE REINICIAR LA MÁQUINA ANTES DE PODER CONTINUAR CON LA INSTALACIÓN", _Descripcion)
                Else
                    _PruebaSuperada = True

                End If
            End If

        Else
            infoline = "NO SE HA PODIDO ELEGIR NINGÚN MOTOR SQL"
        End If

        LanzarEventoInfoFinalInstalacion(infoline)

        Return _PruebaSuperada
    End Function

    Public Overrides Sub RealizarCheck()

        ' Comprobación general (NO BASARSE en la comprobación de RebootNeeded sino en la comprobación de InstalacionDesatendidaOK ...
        ' ... ya que el usuario puede haber reiniciado la máquina = la comprobación del dichoso RebootNeeded NO sirve) ...
        '	... o en la comprobación de ExisteSqlService_RenverelSoftware y VersionSQL de SQL >= 2012 para el caso que nos atañe (porque puede ser ...
        '	una actualización desde una instancia SQL de RenverelSoftware previa con VersionSQL >= 2012 )

        ' Véase el documento INFO_GENERAL/ANEXO 01 - Conflictos con SQLServer_EXPRESS.docx (están contemplados todos los posibles casos que pueden darse)
        ' y véase el documento INFO_GENERAL/ANEXO 02 - Conflictos con SQLServer_EXPRESS.docx donde se muestra en un gráfico de flujo y con una tabla 
        ' cómo se obtiene el valor de "PuedoInstalarSQLRenverelSoftware"

        Dim ExisteSqlService_RenverelSoftware As Boolean
        Dim SqlService_RenverelSoftwareOn = InfoSQL.InstanciaRenverelSoftwareActiva(ExisteSqlService_RenverelSoftware)

        _PruebaSuperada = False
        ' Unlike the hotel check, any existing Renverel instance passes whatever its version.
        If ExisteSqlService_RenverelSoftware Then
            _PruebaSuperada = True
        End If


    End Sub

End Class
