' Checks for and installs a SQL Express instance, choosing between two engine versions whose setup
' files sit in the prerequisites folder. ComprobarSiAccionDisponible requires both setup files,
' and RealizarCheck asks BelsaNor.InfoSQL whether the instance is active. RealizarAccionAsociada
' picks an engine, installs it with the port configuration resource, and reports through the start
' and end events.
Imports BelsaNor
Imports VeldeTia
Public Class CheckSQL_TpvXP
    Inherits CheckBase
    Private _RutaRecursoSQL2005, _RutaRecursoSQL2012 As String
    Public Sub New()
        _Descripcion = "SQL Server Express"
        _Tipo = TipoCheck.Prerequisito
        _RutaRecursoSQL2005 = InstaladorConfig.PathPrerrequisitos & "\sqlexpress\Setup.exe"
        _RutaRecursoSQL2012 = InstaladorConfig.PathPrerrequisitos & "\sqlexpress\SQLEXPR_x86_ENU.exe"

    End Sub
    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = True
        If Not My.Computer.FileSystem.FileExists(_RutaRecursoSQL2005) Then _TieneAccionDisponible = False
        If Not My.Computer.FileSystem.FileExists(_RutaRecursoSQL2012) Then _TieneAccionDisponible = False
    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        Dim MensajeError As String = ""

        LanzarEventoInfoInicioInstalacion("Instalando instancia SQL Express...", "Tiempo aprox. 5-15 min.")
        ' Starts as failed; only an install that succeeds without needing a restart sets it to
        ' True.
        _PruebaSuperada = False

        Dim LMV = BelsaNor.InfoSQL.MotoresSqlInstalablesMinXP()
        If LMV.Count > 0 Then
            Dim MotorSQL As Integer
            Dim RutaRecuros As String = ""

            ' With exactly one engine, that one is used without asking; with two or more, the
            ' second list entry is the default (for example {2005, 2012} gives 2012) and the
            ' selector screen is shown.
            If LMV.Count = 1 Then
                MotorSQL = LMV.Item(0)
            Else
                'Por defecto, dejamos que se instale la 2012
                MotorSQL = LMV.Item(1)

                LanzarElegirMotorSQL(MotorSQL, Enumeraciones.PantallaSelectorMotorSQL.MinimoXP)
            End If

            ' Only 2005 and 2012 map to a setup file; any other engine number leaves the path
            ' empty.
            If MotorSQL = 2005 Then RutaRecuros = _RutaRecursoSQL2005
            If MotorSQL = 2012 Then RutaRecuros = _RutaRecursoSQL2012

            Dim RequiereReiniciar As Boolean

            MensajeError = VeldeTia.AccionSQL.InstalarSQL(RutaRecuros,
                                                         MotorSQL,
                                                         RequiereReiniciar,
                                                         InstaladorConfig.DirectorioSetup, InstaladorConfig.DirectorioSalida,
                                                         My.Resources.ConfiguraciónSQLPuertosTPC_Log
                                                         )

            If MensajeError <> "" Then
                MensajeError = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, MensajeError)
            Else
                ' A restart request counts as not passed: the message tells the user to reboot and
                ' the method returns False, even though the installation itself succeeded.
                If RequiereReiniciar Then
                    MensajeError = String.Format("LA INSTALACIÓN DE {0} HA FINALIZADO CORRECTAMENTE. DEBE REINICIAR LA MÁQUINA ANTES DE PODER CONTINUAR CON LA INSTALACIÓN", _Descripcion)
                Else
                    _PruebaSuperada = True
                End If
            End If
        Else
            MensajeError = "NO SE HA PODIDO ELEGIR NINGÚN MOTOR SQL"
        End If


        LanzarEventoInfoFinalInstalacion(MensajeError)

        Return _PruebaSuperada
    End Function

    Public Overrides Sub RealizarCheck()
        Dim resultado As Boolean = BelsaNor.InfoSQL.InstanciaRenverelSoftwareActiva(True)
        _PruebaSuperada = resultado
    End Sub
End Class
