' Defines the installer's prerequisite checks: an abstract base holding each check's description,
' category, "action available" flag and "passed" flag, and concrete checks for minimum Windows
' version, .NET Framework, .NET Core, a report runtime and the SQL engine. The host calls
' RealizarCheck to decide whether the requirement is met and ComprobarSiAccionDisponible to learn
' whether an installer file exists. It can then call RealizarAccionAsociada to run that installer
' and re-read PruebaSuperada. Installations report progress through base-class events: a start
' event with two display lines and an end event whose text is empty when nothing further is
' needed. Questions to the user go back to the caller through ByRef event arguments.
Imports BelsaNor
Imports VeldeTia

''' <summary>
''' Subclasses fill the protected fields in their constructors and overrides, and the read-only
''' properties only expose them, so all check state lives in these four fields.
''' </summary>
Public MustInherit Class CheckBase

    ''' <summary>
    ''' The checks in this file set only Critico or Prerequisito as their category.
    ''' </summary>
    Public Enum TipoCheck
        Administrador
        Critico
        Prerequisito
        AvisoImportante
    End Enum

    Protected _Descripcion As String
    Protected _Tipo As TipoCheck
    ''' <summary>
    ''' Set only by ComprobarSiAccionDisponible; checks with nothing to install leave it False.
    ''' </summary>
    Protected _TieneAccionDisponible As Boolean
    ''' <summary>
    ''' Written both by RealizarCheck and by RealizarAccionAsociada, so it reflects whichever of the
    ''' two ran last.
    ''' </summary>
    Protected _PruebaSuperada As Boolean

    ''' <summary>
    ''' Raised just before an installer starts; the second line is a time estimate or an empty
    ''' string.
    ''' </summary>
    Public Event InfoInicioInstalacion(LineaInfo1 As String, LineaInfo2 As String)
    ''' <summary>
    ''' An empty message means the step finished with nothing more to do; any other text is an error
    ''' or a restart notice to show.
    ''' </summary>
    Public Event InfoFinalInstalacion(MensajeError As String)
    ''' <summary>
    ''' R is ByRef, so a handler's answer is written back into the raiser's variable.
    ''' </summary>
    Public Event ConsultarSobreProcesosInternos(Lista As List(Of String), ByRef R As System.Windows.Forms.DialogResult)
    Public Event ConsultarSobreSmartScreen(ByRef R As System.Windows.Forms.DialogResult)
    ''' <summary>
    ''' Version is ByRef, so a handler can replace the proposed engine version with the user's
    ''' choice.
    ''' </summary>
    Public Event ElegirMotorSQL(ByRef Version As Integer, Tipo As Enumeraciones.PantallaSelectorMotorSQL)

#Region "Properties"

    ReadOnly Property Descripcion As String
        Get
            Return _Descripcion
        End Get
    End Property

    ReadOnly Property Tipo As TipoCheck
        Get
            Return _Tipo
        End Get
    End Property

    ReadOnly Property TieneAccionDisponible As Boolean
        Get
            Return _TieneAccionDisponible
        End Get
    End Property

    ReadOnly Property PruebaSuperada As Boolean
        Get
            Return _PruebaSuperada
        End Get
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' ComprobarSiAccionDisponible sets the action flag, RealizarCheck sets the passed flag, and
    ''' RealizarAccionAsociada installs and returns the new passed flag.
    ''' </summary>
    Public MustOverride Sub ComprobarSiAccionDisponible()
    Public MustOverride Sub RealizarCheck()
    Public MustOverride Function RealizarAccionAsociada() As Boolean

    ''' <summary>
    ''' Visual Basic lets only the declaring class use RaiseEvent, so subclasses must raise these
    ''' events through the protected Lanzar helpers.
    ''' </summary>
    Protected Sub LanzarEventoInfoInicioInstalacion(LineaInfo1 As String, LineaInfo2 As String)
        RaiseEvent InfoInicioInstalacion(LineaInfo1, LineaInfo2)
    End Sub

    Protected Sub LanzarEventoInfoFinalInstalacion(MensajeError As String)
        RaiseEvent InfoFinalInstalacion(MensajeError)
    End Sub

    ''' <summary>
    ''' The ByRef parameter is passed straight through, so the handler's answer reaches the subclass
    ''' variable.
    ''' </summary>
    Protected Sub LanzarConsultarSobreProcesosInternos(Lista As List(Of String), ByRef R As System.Windows.Forms.DialogResult)
        RaiseEvent ConsultarSobreProcesosInternos(Lista, R)
    End Sub

    Protected Sub LanzarElegirMotorSQL(ByRef Version As Integer, Tipo As Enumeraciones.PantallaSelectorMotorSQL)
        RaiseEvent ElegirMotorSQL(Version, Tipo)
    End Sub

    Protected Sub LanzarConsultarSobreSmartScreen(ByRef R As System.Windows.Forms.DialogResult)
        RaiseEvent ConsultarSobreSmartScreen(R)
    End Sub

#End Region


End Class

''' <summary>
''' Installs the 32-bit and, on 64-bit systems, the 64-bit C++ redistributable, then the report
''' runtime MSI, all from the prerequisites folder.
''' </summary>
Public Class CheckCrystalReportsSAP
    Inherits CheckBase

    Private _RutaVC_Redist32 As String
    Private _RutaVC_Redist64 As String
    Private _RutaCrystalMsi As String

    ''' <summary>
    ''' Builds the paths without touching the disk; whether the files exist is only checked in
    ''' ComprobarSiAccionDisponible.
    ''' </summary>
    Sub New()

        _Descripcion = "SAP Crystal Reports"
        _Tipo = TipoCheck.Prerequisito

        _RutaVC_Redist32 = InstaladorConfig.PathPrerrequisitos & "\crystalSAP\VC_redist.x86.exe"
        _RutaVC_Redist64 = InstaladorConfig.PathPrerrequisitos & "\crystalSAP\VC_redist.x64.exe"
        _RutaCrystalMsi = InstaladorConfig.PathPrerrequisitos & "\crystalSAP\CRRuntime_32bit_13_0_24.msi"

    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()

        ' Starts True and any missing file clears it, so all three files are required even on
        ' 32-bit systems where the x64 package is never run.
        _TieneAccionDisponible = True

        If My.Computer.FileSystem.FileExists(_RutaVC_Redist32) = False Then
            _TieneAccionDisponible = False
        End If

        If My.Computer.FileSystem.FileExists(_RutaVC_Redist64) = False Then
            _TieneAccionDisponible = False
        End If

        If My.Computer.FileSystem.FileExists(_RutaCrystalMsi) = False Then
            _TieneAccionDisponible = False
        End If

    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean

        Dim MsgError As String = ""

        LanzarEventoInfoInicioInstalacion("Instalando SAP Crystal Reports...", "")

        ' Reset first, so every failure path returns False.
        _PruebaSuperada = False
        MsgError = RealizarAccionInterna()

        ' RealizarAccionInterna returns an empty string on success and error text otherwise.
        If MsgError = "" Then
            _PruebaSuperada = True
        Else

            ' A restart result gets its own message, but _PruebaSuperada stays False, so the host
            ' sees the step as not passed.
            If NecesitaReiniciar(MsgError) Then
                MsgError = String.Format("EL PROCESO DE INSTALACIÓN DE {0} NECESITA QUE SE REINICIE MANUALMENTE EL ORDENADOR ANTES DE CONTINUAR", _Descripcion)
            Else
                MsgError = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, MsgError)
            End If

        End If

        LanzarEventoInfoFinalInstalacion(MsgError)

        Return _PruebaSuperada

    End Function

    ''' <summary>
    ''' The returned text comes from the msiexec call; an exception from any step is turned into its
    ''' message, so the caller handles it like a failed install.
    ''' </summary>
    Public Function RealizarAccionInterna() As String
        Try

            Dim CodErr As String = AccionShell.EsperaShell(_RutaVC_Redist32, "/install /quiet /norestart")

            ' The 32-bit package runs on every system; the x64 package runs only when the OS
            ' reports 64 bits.
            If InfoOS.BitsDelSistemaOperativo = 64 Then
                Dim CodErr64 As String = AccionShell.EsperaShell(_RutaVC_Redist64, "/install /quiet /norestart")
            End If

            ' The MSI path is quoted so folders with spaces survive, and /qn runs it with no UI.
            Return AccionShell.EsperaShell("msiexec.exe", String.Format("/i ""{0}"" /qn", _RutaCrystalMsi))

        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Public Overrides Sub RealizarCheck()

        ' The result depends only on what InfoCrystalReportsSAP reports.
        _PruebaSuperada = InfoCrystalReportsSAP.CrystalReports13_SAPInstalado


    End Sub

    ''' <summary>
    ''' Example: " Error 3010 " trims to "Error 3010", which ends with "3010" and returns True;
    ''' "30105" returns False.
    ''' </summary>
    Private Function NecesitaReiniciar(cadError As String) As Boolean
        Dim Aux As String = cadError.Trim
        If Aux = "3010" OrElse Aux.EndsWith("3010") Then Return True
        Return False
    End Function

End Class

Public Class CheckNET_NetCore
    Inherits CheckBase

    Private _DirectorioInstaladorNetCore As String
    Private _InstaladorNetCorePath As String = "" 'Variable para almacenar el path al instalador de netcore
    Private _InstaladorNetCoreFile As String = "" 'Variable para almacenar el nombre del archivo del instalador de netcore
    ''' <summary>
    ''' Used as the required version when no installer file yields one.
    ''' </summary>
    Private _VersionNecesaria As String = "10.0.12"

    ''' <summary>
    ''' The required version and the description come from the installer file name read here, so the
    ''' folder must be in place before the check is created.
    ''' </summary>
    Sub New()

        _Tipo = TipoCheck.Prerequisito

        _DirectorioInstaladorNetCore = InstaladorConfig.PathPrerrequisitosRED & "\netcore"

        Dim CadenaInstalador() As String

        If My.Computer.FileSystem.DirectoryExists(_DirectorioInstaladorNetCore) Then


            Dim ListArchivos As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(_DirectorioInstaladorNetCore)

            ' Only the first file that GetFiles returns is used, because the loop exits after one
            ' pass.
            For Each FicheroActual As String In ListArchivos
                _InstaladorNetCorePath = FicheroActual
                _InstaladorNetCoreFile = System.IO.Path.GetFileName(FicheroActual)
                ' Example: "name-kind-10.0.13-win-x64.exe" splits into five parts and index 2
                ' gives "10.0.13"; a name with fewer than three dash-separated parts keeps the
                ' default.
                CadenaInstalador = _InstaladorNetCoreFile.Split("-"c) 'Aunque estrictamente sea sólo el primer archivo, por si acaso...
                If CadenaInstalador.GetUpperBound(0) >= 2 Then _VersionNecesaria = CadenaInstalador(2)
                Exit For
            Next

        End If

        _Descripcion = String.Format("NET Core {0}", _VersionNecesaria)

    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = False

        ' An action exists only if the constructor found a file.
        If _InstaladorNetCorePath <> "" Then _TieneAccionDisponible = True

    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        Dim LineaInicio1 As String = String.Format("Instalando .NET Core {0}", _VersionNecesaria)
        Dim LineaInicio2 As String = "Tiempo aprox. 2 min."
        Dim MsgFinal As String

        Dim MsgCMD As String
        Dim ParamCMD As String

        LanzarEventoInfoInicioInstalacion(LineaInicio1, LineaInicio2)

        _PruebaSuperada = True
        ParamCMD = String.Format("/i ""{0}"" /qn", _InstaladorNetCorePath)

        ' The file found in the folder runs directly with /passive; any non-empty text back counts
        ' as a failure.
        MsgCMD = AccionShell.EsperaShell(_InstaladorNetCorePath, "/passive")


        If MsgCMD <> "" Then
            _PruebaSuperada = False
            MsgFinal = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, MsgCMD)
        Else
            ' On success the end event gets the empty string.
            MsgFinal = MsgCMD
        End If

        LanzarEventoInfoFinalInstalacion(MsgFinal)

        Return _PruebaSuperada

    End Function

    Public Overrides Sub RealizarCheck()
        _PruebaSuperada = False

        ' The code takes the last entry as the one to compare, so it relies on the list being
        ' ordered with the highest version last.
        Dim ListaFrameworks As List(Of clsInfoNetCore) = InfoNetCore.DameListaFrameworksOrdenada

        ' No frameworks listed, or no list at all, leaves the check failed.
        If ListaFrameworks Is Nothing OrElse ListaFrameworks.Count <= 0 Then Exit Sub

        Dim UltimoFramework As clsInfoNetCore = ListaFrameworks(ListaFrameworks.Count - 1)
        Dim FwkNecesaria As New clsInfoNetCore(_VersionNecesaria)
        Dim Resultado As Integer

        ' CompareTo of zero or more means the installed version is at least the required one, e.g.
        ' 10.0.14 against 10.0.12 passes.
        Resultado = UltimoFramework.CompareTo(FwkNecesaria)
        If Resultado >= 0 Then _PruebaSuperada = True


    End Sub

End Class

Public Class CheckNET_Framework472
    Inherits CheckBase

    Private _RutaExeNetFramework As String

    Sub New()

        _Descripcion = "NET Framework 4.7.2"
        _Tipo = TipoCheck.Prerequisito

        ' The installer path is fixed, unlike the .NET Core check, which looks up its file.
        _RutaExeNetFramework = InstaladorConfig.PathPrerrequisitos & "\netframework472\NDP472-KB4054530-x86-x64-AllOS-ENU.exe"

    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()

        _TieneAccionDisponible = True

        If My.Computer.FileSystem.FileExists(_RutaExeNetFramework) = False Then
            _TieneAccionDisponible = False
        End If

    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        Dim LineaInicio1 As String = "Instalando .NET Framework 4.7.2"
        Dim LineaInicio2 As String = "Tiempo aprox. 30-40 min."
        Dim MsgFinal As String

        LanzarEventoInfoInicioInstalacion(LineaInicio1, LineaInicio2)

        _PruebaSuperada = True

        ' The install is delegated to AccionNetFramework.Instalar, and an empty result means
        ' success.
        MsgFinal = VeldeTia.AccionNetFramework.Instalar(_RutaExeNetFramework)

        If MsgFinal <> "" Then
            _PruebaSuperada = False
            MsgFinal = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, MsgFinal)
        End If

        LanzarEventoInfoFinalInstalacion(MsgFinal)

        Return _PruebaSuperada

    End Function

    Public Overrides Sub RealizarCheck()
        _PruebaSuperada = False

        ' Passes on the first 4.x entry whose minor version is 8 or more, or whose minor version
        ' is 7 with a release value of at least 461808.
        Dim ListaFrameworks As List(Of clsInfoFramework) = BelsaNor.InfoFramework.DameListaFrameworks
        Dim V1 As Integer, V2 As Integer

        For Each F As BelsaNor.clsInfoFramework In ListaFrameworks

            Call ExtraerValoresVersion(F.Version, V1, V2)

            ' Example: "4.7.03062" gives V1 = 4 and V2 = 7, so the decision falls to the Release
            ' comparison below.
            If V1 <> 4 Then Continue For

            If V2 >= 8 Then
                _PruebaSuperada = True
                Exit Sub
            End If

            If V2 = 7 AndAlso F.Release >= 461808 Then
                _PruebaSuperada = True
                Exit Sub
            End If

        Next


    End Sub

    ''' <summary>
    ''' Both values are zeroed before parsing, so bad input leaves zeros: "4" sets V1 = 4, then
    ''' Lista(1) throws and V2 stays 0, which fails every test in RealizarCheck.
    ''' </summary>
    Private Sub ExtraerValoresVersion(sVersion As String, ByRef V1 As Integer, ByRef V2 As Integer)
        Try

            V1 = 0
            V2 = 0

            Dim Lista As String() = sVersion.Split(New String() {"."}, StringSplitOptions.None)

            V1 = CInt(Lista(0))
            V2 = CInt(Lista(1))

        Catch ex As Exception

        End Try
    End Sub

End Class

Public Class CheckNET_Framework47
    Inherits CheckBase

    Private _RutaExeNetFramework As String

    Sub New()

        _Descripcion = "NET Framework 4.7"
        _Tipo = TipoCheck.Prerequisito


        _RutaExeNetFramework = InstaladorConfig.PathPrerrequisitos & "\netframework47\NDP47-KB3186497-x86-x64-AllOS-ENU.exe"

    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()

        _TieneAccionDisponible = True

        If My.Computer.FileSystem.FileExists(_RutaExeNetFramework) = False Then
            _TieneAccionDisponible = False
        End If

    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean

        Dim LineaInicio1 As String = "Instalando .NET Framework 4.7"
        Dim LineaInicio2 As String = "Tiempo aprox. 30-40 min."
        Dim MsgFinal As String

        LanzarEventoInfoInicioInstalacion(LineaInicio1, LineaInicio2)

        _PruebaSuperada = True


        MsgFinal = VeldeTia.AccionNetFramework.Instalar(_RutaExeNetFramework)


        If MsgFinal <> "" Then
            _PruebaSuperada = False
            MsgFinal = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, MsgFinal)
        End If

        LanzarEventoInfoFinalInstalacion(MsgFinal)

        Return _PruebaSuperada

    End Function

    'MOD 10.2.0.3 - CAMBIOS REVISADOS 12/09/2018
    'nuevo método comprobacion NetFramework (no usa valor "release", no es correcto a partir de 4.8
    Public Overrides Sub RealizarCheck()

        _PruebaSuperada = False

        ' Only the version prefix and the Extension are used here; the release value is not read.
        Dim ListaFrameworks As List(Of clsInfoFramework) = BelsaNor.InfoFramework.DameListaFrameworks

        For Each F As BelsaNor.clsInfoFramework In ListaFrameworks
            ' Prefixes include the trailing dot, so "4.8.04084" with extension "Full" passes,
            ' while "4.6.2" and a bare "4.8" do not; the case-insensitive match makes "FULL" and
            ' "full" equal.
            If (F.Version.StartsWith("4.7.") OrElse F.Version.StartsWith("4.8.") OrElse F.Version.StartsWith("4.9.") OrElse F.Version.StartsWith("4.10.")) AndAlso F.Extension.ToLower() = "full" Then
                _PruebaSuperada = True
                Exit For
            End If
        Next

    End Sub

End Class

Public Class CheckSO_MinimoWin10
    Inherits CheckBase

    Sub New()

        _Descripcion = "S.O. mínimo: Windows 10"
        _Tipo = TipoCheck.Critico

    End Sub

    ''' <summary>
    ''' This requirement can only be reported, never installed, so there is no action.
    ''' </summary>
    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = False
    End Sub

    Public Overrides Sub RealizarCheck()
        Try
            ' Compares the first five characters of the normalized version as text, which only
            ' orders correctly with two-digit parts like "06.01" and "10.00"; if normalizing or
            ' Substring throws, the flag is left as it was.
            Dim Version As String = InfoVersion.NormalizaCadenaVersion(InfoOS.Version).Substring(0, 5)
            If Version >= "10.00" Then _PruebaSuperada = True
        Catch ex As Exception

        End Try
    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        Return False
    End Function

End Class

Public Class CheckSQL_TpvWin10
    Inherits CheckBase

    Private _RutaRecursoSQL2019 As String

    Sub New()

        _Descripcion = "SQL Server Express 2019"
        _Tipo = TipoCheck.Prerequisito


        _RutaRecursoSQL2019 = InstaladorConfig.PathPrerrequisitos & "\sqlexpress\es_sql_server_2019_express_x64_5b73bf63.exe"

    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = True

        If My.Computer.FileSystem.FileExists(_RutaRecursoSQL2019) = False Then
            _TieneAccionDisponible = False
        End If


    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean

        Dim MsgFinal As String = ""

        LanzarEventoInfoInicioInstalacion("Instalando instancia SQL Express...", "Tiempo aprox. 5-15 min.")

        _PruebaSuperada = False
        Dim NecesitaReiniciar As Boolean

        ' The list holds only 2019, so the single-entry branch runs; the selector event fires only
        ' when the list holds two or more versions.
        Dim ListaMotoresSQL As New List(Of Integer) From {2019}
        Dim VersionAInstalar As Integer

        If ListaMotoresSQL.Count > 0 Then

            Dim RutaInstalador As String = ""

            If ListaMotoresSQL.Count = 1 Then

                VersionAInstalar = ListaMotoresSQL(0)

            Else

                'Como ahora mismo solo hay dos posibles versiones por SO, si hay las dos es que se han desbloqueado. Mostramos al usuario la opción de instalación de la segunda.
                VersionAInstalar = ListaMotoresSQL(1)
                ' The handler may overwrite VersionAInstalar through the ByRef argument.
                LanzarElegirMotorSQL(VersionAInstalar, Enumeraciones.PantallaSelectorMotorSQL.MinimoWin7)

            End If

            ' Only 2019 maps to an installer path; any other chosen version leaves RutaInstalador
            ' empty.
            If VersionAInstalar = 2019 Then
                RutaInstalador = _RutaRecursoSQL2019
            End If

            ' NecesitaReiniciar is read after this call to tell a clean finish from one that needs
            ' a restart.
            MsgFinal = VeldeTia.AccionSQL.InstalarSQL(RutaInstalador, VersionAInstalar, NecesitaReiniciar, InstaladorConfig.DirectorioSetup, InstaladorConfig.DirectorioSalida, My.Resources.ConfiguraciónSQLPuertosTPC_Log)
            If MsgFinal <> "" Then
                MsgFinal = String.Format("ERROR INSTALANDO {0}:  {1}", _Descripcion, MsgFinal)
            Else
                ' A successful install that needs a restart still leaves _PruebaSuperada False, so
                ' the host stops until the machine is restarted.
                If NecesitaReiniciar Then
                    MsgFinal = String.Format("LA INSTALACIÓN DE {0} HA FINALIZADO CORRECTAMENTE. DEBE REINICIAR LA MÁQUINA ANTES DE PODER CONTINUAR CON LA INSTALACIÓN", _Descripcion)
                Else
                    _PruebaSuperada = True
                End If
            End If

        Else

            MsgFinal = "NO SE HA PODIDO ELEGIR NINGÚN MOTOR SQL"

        End If

        LanzarEventoInfoFinalInstalacion(MsgFinal)

        Return _PruebaSuperada

    End Function

    Public Overrides Sub RealizarCheck()
        Dim PresenteVersionRenverel As Boolean

        ' The check passes exactly when InstanciaRenverelSoftwareActiva returns True; its ByRef
        ' argument is overwritten by the return value.
        PresenteVersionRenverel = InfoSQL.InstanciaRenverelSoftwareActiva(PresenteVersionRenverel)

        _PruebaSuperada = PresenteVersionRenverel


    End Sub

End Class

Public Class CheckSQL_TPV_VersionesIncompatibles
    Inherits CheckBase

    Sub New()

        _Descripcion = "Compatibilidad de instancias SQL previas"
        _Tipo = TipoCheck.Critico

    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = False
    End Sub

    ''' <summary>
    ''' Passes when no instance is present or its version meets InfoSQL.VersionMinimaSQL; an older
    ''' instance shows an error box and leaves the flag unset.
    ''' </summary>
    Public Overrides Sub RealizarCheck()
        Dim PresenteVersionRenverel As Boolean
        Dim Version As Integer

        PresenteVersionRenverel = InfoSQL.InstanciaRenverelSoftwareActiva(PresenteVersionRenverel)

        ' With no existing instance nothing can conflict, so control falls through to success.
        If PresenteVersionRenverel Then

            Version = InfoSQL.VersionSQL

            ' Example: if VersionSQL returns 13 and the minimum is 15, the message names both
            ' numbers and the method exits before setting the flag.
            If Version < InfoSQL.VersionMinimaSQL Then
                MessageBox.Show(String.Format("LA VERSIÓN DE LA INSTANCIA SQL PREVIAMENTE INSTALADA ES LA {0}. LA VERSIÓN MÍNIMA COMPATIBLE ES LA {1}.", Version, InfoSQL.VersionMinimaSQL), "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

        End If

        _PruebaSuperada = True

    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        Return False
    End Function

End Class

Public Class CheckSO_MinimoWin7_ServicePack1
    Inherits CheckBase

    Sub New()

        _Descripcion = "S.O. mínimo: Windows 7 Service Pack 1"
        _Tipo = TipoCheck.Critico

    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        _TieneAccionDisponible = False
    End Sub

    Public Overrides Sub RealizarCheck()
        Try

            Dim Version As String = InfoVersion.NormalizaCadenaVersion(InfoOS.Version).Substring(0, 5)
            ' Text comparison: "06.02" or "10.00" is above "06.01" and passes; exactly "06.01"
            ' passes only with a non-empty service pack string, and "05.01" fails.
            If Version > "06.01" Then _PruebaSuperada = True
            If Version = "06.01" AndAlso InfoOS.ServicePackString <> "" Then _PruebaSuperada = True
        Catch ex As Exception

        End Try
    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        Return False
    End Function

End Class
