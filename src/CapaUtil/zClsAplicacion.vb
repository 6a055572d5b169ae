' Holds application-wide shared state: version data, the active and fallback connections, the
' terminal code, disconnection flags and a cached file system. InicializarVariables and
' InicializaTipoDispositivo only store values that the getters later return. InicializarConexion
' runs a retry loop that starts the WCF client and then the SQL layer, and asks an
' IGestorReconexion how to react to each failure. On a failure it can overwrite the caller's
' ConexActiva with the fallback parameters. A marker file records a past disconnection so that a
' later normal startup can report the reconnection, and splash text reaches the UI only through
' the shared events.
Imports TRADUCC = Traducs.Traducs

Partial Public Class zClsAplicacion

    ''' <summary>
    ''' Shared events are raised by MensajeEnSplash, OcultarSplash and MostrarSplash, and their
    ''' handlers stay attached for the life of the process. RaiseEvent with no subscriber does
    ''' nothing, so without a UI listener the splash calls have no effect.
    ''' </summary>
    Public Shared Event MostrarMensaje As MostrarMensajeEventHandler

    Public Shared Event OcultarMensajes As OcultarMensajesEventHandler

    Public Shared Event MostrarMensajes As MostrarMensajesEventHandler

    ''' <summary>
    ''' IconoDeLaAplicacion tests this field: 0 (the default) selects one icon and any other value
    ''' selects the other.
    ''' </summary>
    Public Shared Mayorista As Integer

#Region " Inicializar Variables "

    Private Shared mMarca As String = ""
    ''' <summary>
    ''' Besides the version strings, CadenaEmpresaId compares this value with
    ''' mEmpresaIdVersionMinima when its caller passes -1.
    ''' </summary>
    Private Shared mVersion As Integer
    Private Shared mSubVersion As Integer
    Private Shared mRevision As String
    Private Shared mIdDatos As Integer
    Private Shared mFechaCompilacion As Date

    Private Shared mEmpresaId As String = ""
    ''' <summary>
    ''' CadenaEmpresaId returns the company id only for versions at or above this threshold, so with
    ''' the default of 4 a version of 3 yields an empty string.
    ''' </summary>
    Private Shared mEmpresaIdVersionMinima As Integer = 4
    ''' <summary>
    ''' InicializarConexion stores the caller's object itself, so later CopiarParametros calls on
    ''' that object are visible through ConexionActiva.
    ''' </summary>
    Private Shared mConexActiva As ConexBdp
    ''' <summary>
    ''' Source of the parameters copied into the active connection when the user accepts a temporary
    ''' local connection during startup.
    ''' </summary>
    Private Shared mConexPorDefecto As ConexBdp
    Private Shared mAplicacion As String = ""
    Private Shared mAplicacionParaBD As String = ""
    Private Shared mParticion As String = ""
    ''' <summary>
    ''' Starts at 1. The Asignado flag tells whether the value came from Codterm.ini or an explicit
    ''' set, rather than from the fallback.
    ''' </summary>
    Private Shared mTerminalDefecto As Decimal = 1
    Private Shared mTerminalDefectoAsignado As Boolean = False

    Public Shared AvisosInicializacion As String = ""
    ''' <summary>
    ''' InicializarConexion clears this at its start and checks it first when startup fails; while
    ''' it is True, the failure text is returned without any dialog.
    ''' </summary>
    Private Shared EstoyenLicencias As Boolean
    Private Shared mTipoDispositivoAplicacion As TipoDispositivo

    Public Shared ObjetoConversion As Conversion

    Private Shared mEmpresaDescripcion As String = ""

    ''' <summary>
    ''' RemoteFileSystem tests this for Nothing to choose between the WCF-backed and the local file
    ''' system.
    ''' </summary>
    Private Shared mWCF_Cliente As ClsWCF_Cliente

    ''' <summary>
    ''' Versión y subversión del programa que se va a inicializar.
    ''' </summary>
    ''' <param name="Version">Versión actual del programa. Debe ser un entero que coincida con el primer grupo de dos dígitos del
    ''' Major y el Minor de la aplicación.</param>
    ''' <param name="SubVersion">Subversión actual del programa. Debe ser un entero que coincida con el último grupo de dos dígitos 
    ''' del Major y el Minor de la aplicación.</param>
    ''' <param name="Revision">Revisión actual del programa, RV1, RV2, etc</param>
    ''' <param name="IdDatos">Irrelevante</param>
    ''' <param name="FechaCompilacion">Fecha de compilación de la última versión.</param>
    Public Shared Sub InicializarVariables(Version As Integer, SubVersion As Integer, Revision As String, _
                                           IdDatos As Integer, FechaCompilacion As Date)

        ' The values are only stored. For example, Version 5, SubVersion 3 and Revision "RV1"
        ' later give "5.3RV1" from CadenaVersion and "05.03" from
        ' CadenaVersionNormalizadaSinRevision.
        mVersion = Version
        mSubVersion = SubVersion
        mRevision = Revision
        mIdDatos = IdDatos
        mFechaCompilacion = FechaCompilacion

    End Sub

    Public Shared Sub InicializaTipoDispositivo(Dispositivo As TipoDispositivo)
        ' InicializarConexion does not read this field; it takes its own Dispositivo argument.
        mTipoDispositivoAplicacion = Dispositivo
    End Sub


#End Region

#Region " Inicialización Conexiones + Chequeos "


    ''' <summary>
    ''' Inicialización de la conexión a las BBDD de trabajo + implementación del chequeo de tamaño máximo 
    ''' de los ficheros del log (msg), que es donde se guardan los errores de SQL, y que en caso
    ''' de estar desbordados pueden realentizar enormemente SQL.
    ''' </summary>
    ''' <param name="ConexActiva">Parámetros de conexión que se van a usar, con la conexión de trabajo.</param>
    ''' <param name="ConexPorDefecto">Parámetros de conexión por defecto en caso de usar y caer en una 
    ''' conexión temporal LOCAL en caso de discontinuidad con los servidores centrales</param>
    ''' <param name="EsConexOnLineObligatoria">Indica si las aplicación solo puede funcionar con una conexión
    ''' on-line (llamada a servidores remotos de SQL)</param>
    ''' <param name="TieneComu">Indica si hay comunicación intra BdP (para la empresa actual)</param>
    ''' <param name="Demo">Indica si es una empresa de demostración.</param>
    ''' <returns>Devuelve vacío (Sin fallo) </returns>
    Public Shared Function InicializarConexion(ConexActiva As ConexBdp, ConexPorDefecto As ConexBdp, _
                                               EsConexOnLineObligatoria As Boolean, TieneComu As Boolean,
                                               Demo As Boolean, Dispositivo As TipoDispositivo,
                                               GestorReconexion As IGestorReconexion) As String

        ' Holds the last failure text. On a retry it is passed to Mostrar_OnlineObligatorio so the
        ' user sees why the previous attempt failed.
        Dim mensaje As String = ""
        ' Controls both loops below. When True, the whole connection attempt is repeated, and with
        ' a mandatory online connection the inner prompt runs again first.
        Dim re_iniciar As Boolean
        ' Passed to WCF_Cliente.Iniciar. If it is True when a failure is handled, the function
        ' returns a fixed translated message instead of offering reconnection choices.
        Dim errorGrave As Boolean

        EstoyenLicencias = False

        ' Must run before the marker-file checks later in this function, because it resets both
        ' disconnection flags and sets the marker path they use.
        ControlReconexionesInicializar()

        mConexActiva = ConexActiva
        mConexPorDefecto = ConexPorDefecto

        ' Each dialog in this function is wrapped in OcultarSplash and MostrarSplash so the splash
        ' does not cover it.
        MensajeEnSplash(TRADUCC.Traduc(6151))
        MostrarSplash()

        Do

            ' SI ES UN HANDY, Y TIENE PASO POR AQUI, NO REINTENTAR PORQUE VA EN MODO DESCONECTADO
            If Dispositivo <> TipoDispositivo.Handy Then
                ' When an online connection is mandatory, the user is prompted while the SQL or
                ' WCF end counts as local or the previous pass failed. Cancel aborts startup. If
                ' the connection still counts as local after an accepted prompt, an error box is
                ' shown and the loop asks again.
                Do While EsConexOnLineObligatoria AndAlso (ConexActiva.DatosOBloqueoLocal OrElse re_iniciar)
                    ' Clearing the flag here means a pass that only failed, on a connection that
                    ' is not local, prompts exactly once before retrying.
                    re_iniciar = False
                    ' Hay que dejar la conexión operativa, por lo tanto:
                    ' - Si es una conexión real puede haber varias alternativas
                    ' - Si es temporal, el objeto (SqlActual) ya será la local (FixingDatabase())
                    OcultarSplash()
                    Dim resultado As IGestorReconexion.resultado = GestorReconexion.Mostrar_OnlineObligatorio(mensaje, ConexActiva.DescripcionConexion)
                    If resultado = IGestorReconexion.resultado.Cancelar Then
                        Return TRADUCC.Traduc(6325)
                    ElseIf ConexActiva.DatosOBloqueoLocal Then
                        zInterCU.MessageBoxOk(TRADUCC.Traduc(6154), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
                    End If
                    MostrarSplash()
                Loop
            ElseIf ConexActiva.DatosOBloqueoLocal Then
                ' Si es un handy, no se reintenta. Solo se verifica, porque además el proceso de desconexión es sensiblemente distinto.
                Return TRADUCC.Traduc(6154)
            End If


            ' Only the failure branches below set this again, so a pass that succeeds leaves the
            ' outer loop.
            re_iniciar = False

            mensaje = ""

            ' WCF starts first. Sql.Inicializar runs only when WCF is disabled or returned no
            ' message, so a WCF failure skips the SQL start on that pass.
            If ConexActiva.WCF_Activo Then
                MensajeEnSplash(TRADUCC.Traduc(6155))
                mensaje = WCF_Cliente.Iniciar(ConexActiva, errorGrave)
            End If

            If mensaje.Length = 0 Then
                MensajeEnSplash(TRADUCC.Traduc(6156))
                ' Inicializa la conexión a la base de datos
                mensaje = Sql.Inicializar(ConexActiva)
            End If

            ' The branch order decides the outcome. Licensing, a grave WCF error, a Handy device,
            ' fully local connections and Linecontrol connections return the error. A mandatory
            ' online connection retries through the inner prompt, and only other remote
            ' connections get the disconnection dialog.
            If mensaje.Length > 0 Then
                If EstoyenLicencias Then
                    Return mensaje
                ElseIf errorGrave Then
                    Return TRADUCC.Traduc(6184)
                ElseIf Dispositivo = TipoDispositivo.Handy Then
                    Return mensaje
                ElseIf EsConexOnLineObligatoria Then
                    re_iniciar = True
                ElseIf ConexActiva.EsConexionLocal Then
                    Return mensaje
                ElseIf ConexActiva.EsConexionLinecontrol Then
                    Return mensaje
                Else
                    OcultarSplash()
                    ' The splash is hidden only while the dialog is open and is restored before
                    ' the choice is acted on.
                    Dim Resultado As IGestorReconexion.ResultadoDesconexionMaster = GestorReconexion.MostrarDesconexion(mensaje, ConexActiva.DescripcionConexion, TieneComu)
                    MostrarSplash()
                    Select Case Resultado
                        ' Both local choices overwrite the same ConexActiva object with the
                        ' default parameters, mark the session as disconnected and relabel the
                        ' description, then retry with those parameters.
                        Case IGestorReconexion.ResultadoDesconexionMaster.ConectadoLocalTemporal, IGestorReconexion.ResultadoDesconexionMaster.NuevaConexionLocalTemporal
                            re_iniciar = True
                            _EstoyDesconectado = True
                            ConexActiva.CopiarParametros(mConexPorDefecto)
                            ConexActiva.DescripcionConexion = "** TEMPORAL LOCAL **"
                        ' Retrying against the server clears the disconnected flag and deletes the
                        ' marker file before the next pass.
                        Case IGestorReconexion.ResultadoDesconexionMaster.Reintentar
                            re_iniciar = True
                            _EstoyDesconectado = False
                            ControlReconexionesBorrarTestigo()
                        Case IGestorReconexion.ResultadoDesconexionMaster.Salir
                            Return mensaje
                    End Select
                End If
            End If

        Loop While re_iniciar


        ' Runs once after the retry loop ends, whether on the original connection or on the
        ' temporary local one.
        Sql.InicializaTablaFormatosCampo()

        ' The reconnection notice is skipped for demo companies and while running on a temporary
        ' local connection. In those cases a marker file left by an earlier run stays in place.
        If Not Demo AndAlso Not EstoyDesconectado Then
            'Comprobamos si la última vez que se conectó se desconectó por algún problema.
            'Caso afirmativo, mostraremos un mensaje de que la conexión se ha vuelto a retomar.
            If ControlReconexionesExisteTestigo() Then
                OcultarSplash()
                ' Aceptar sets ActualizarContadoresCentral and deletes the marker. Any other
                ' answer aborts startup, even though the connection itself succeeded.
                Dim resultado As IGestorReconexion.resultado = GestorReconexion.Mostrar_reconectado(ConexActiva.DescripcionConexion)
                MostrarSplash()
                If resultado = IGestorReconexion.resultado.Aceptar Then
                    _ActualizarContadoresCentral = True
                    ControlReconexionesBorrarTestigo()
                Else
                    'El licenciamiento ha detectado algún error
                    Return TRADUCC.Traduc(6185)
                End If
            End If
        End If

        ' Comprobar tamaño máximo del log de errores y del nivel de compatibilidad de la BD
        MensajeEnSplash(TRADUCC.Traduc(6186))
        ' Two outputs: a non-empty return value aborts startup with a prefixed message, while
        ' mensajeAviso only carries a warning that is shown before returning success.
        Dim mensajeAviso As String = ""
        mensaje = ConexionActiva.ComprobarTamanyoMaximoLog_y_NivelCompatibilidadSQL(mensajeAviso)
        If mensaje.Length > 0 Then
            ' Si ha habido fallo, mostrarlo. Esto pasa si no se pueden borrar los ficheros porque está abierto SQL o lo que sea
            Return TRADUCC.Traduc(6187) & " " & mensaje
        Else
            ' Si no ha habido fallo, mostrar avisos (tipo "ampliación inminente")
            If mensajeAviso.Length > 0 Then
                OcultarSplash()
                zInterCU.MessageBoxOk(mensajeAviso, MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Grande, 0, False)
                MostrarSplash()
            End If
            ' An empty string signals success; every failure path above returns some text.
            Return ""
        End If

    End Function


    ''' <summary>
    ''' Shuts down in this order: zEntsal, then the WCF client, then zClsAplicacionesExternas.
    ''' </summary>
    Public Shared Sub Finalizar()
        zEntsal.Finalizar()
        WCF_Cliente.Finalizar()
        zClsAplicacionesExternas.Finalizar()
    End Sub


#End Region

#Region " Splash "

    ''' <summary>
    ''' The splash helpers only raise the shared events and do not track whether the splash is
    ''' currently visible.
    ''' </summary>
    Public Shared Sub OcultarSplash()
        RaiseEvent OcultarMensajes()
    End Sub

    Public Shared Sub MostrarSplash()
        RaiseEvent MostrarMensajes()
    End Sub

    Public Shared Sub MensajeEnSplash(Mensaje As String)
        RaiseEvent MostrarMensaje(Mensaje)
    End Sub

    ''' <summary>
    ''' Hides the splash for the dialog and shows it again afterwards, even if it was hidden before
    ''' the call. It returns the button the user chose.
    ''' </summary>
    Public Shared Function MessageBoxSinSplash(Text As String, Buttons As MessageBoxButtons, Icon As MessageBoxIcon, DefaultButton As MessageBoxDefaultButton) As DialogResult
        OcultarSplash()
        Dim resultado As DialogResult = zInterCU.MessageBoxRENVEREL(Text, zClsTraducConfig.KdiAtencion, Buttons, Icon, DefaultButton, zMsgBox.EstiloBasico.Medio, 0, False)
        MostrarSplash()
        Return resultado
    End Function

#End Region

#Region " Función General "


#Region " Versiones, marcas y empresas "

    Public Shared Function mIdDatosAplicacion() As Integer
        Return mIdDatos
    End Function

    Public Shared Function CadenaAplicacion() As String
        Return mAplicacion
    End Function

    ''' <summary>
    ''' Devuelve la Versión.Subversión.Revisión del programa
    ''' </summary>
    Public Shared Function CadenaVersion() As String
        ' Subversion and revision are joined with no separator. For example, 5, 3 and "RV1" give
        ' "5.3RV1", and 5, 12 and "" give "5.12".
        Return String.Format("{0}.{1}{2}", mVersion, mSubVersion, mRevision)
    End Function

    ''' <summary>
    ''' Devuelve la Versión.Subversión del programa con todos los dígitos sin revisión
    ''' </summary>
    Public Shared Function CadenaVersionNormalizadaSinRevision() As String
        ' Each part is padded to at least two digits and never truncated: 5 and 3 give "05.03",
        ' and 5 and 120 give "05.120".
        Return String.Format("{0}.{1}", mVersion.ToString.PadLeft(2, "0"c), mSubVersion.ToString.PadLeft(2, "0"c))
    End Function

    ''' <summary>
    ''' Devuelve versión y subversión en array
    ''' </summary>
    Public Shared Function VersionSubversion() As Integer()
        ' Builds a new array on each call, so changing the result does not alter the stored
        ' version.
        Return New Integer() {mVersion, mSubVersion}
    End Function

    Public Shared Function CadenaFechaCompilacion() As String
        ' A date not later than zSQL.FechaMinima() yields an empty string instead of a date.
        ' Otherwise the short date format of the current culture is used.
        If mFechaCompilacion > zSQL.FechaMinima() Then
            Return mFechaCompilacion.ToShortDateString
        Else
            Return ""
        End If

    End Function

    Public Shared Function FechaCompilacion() As Date
        Return mFechaCompilacion
    End Function


    Public Shared Function CadenaMarca() As String
        Return mMarca
    End Function

    Public Shared Function CadenaDescripcionConexion() As String
        ' Returns an empty string, never Nothing, before InicializarConexion has stored a
        ' connection or while its description is Nothing.
        If mConexActiva IsNot Nothing AndAlso mConexActiva.DescripcionConexion IsNot Nothing Then
            Return mConexActiva.DescripcionConexion
        Else
            Return ""
        End If
    End Function

    Public Shared ReadOnly Property ConexionActiva() As ConexBdp
        Get
            Return mConexActiva
        End Get
    End Property

    Public Shared Function ConexionPorDefecto() As ConexBdp
        Return mConexPorDefecto
    End Function

    Public Shared Function CadenaEmpresaId() As String
        ' Forwards the current version, so the result depends only on mVersion reaching
        ' mEmpresaIdVersionMinima.
        Return CadenaEmpresaId(mVersion)
    End Function

    Public Shared Function CadenaEmpresaId(ByVal nVersion As Integer) As String
        ' -1 stands for the current version. With mVersion at 5, an argument of -1 becomes 5,
        ' passes the threshold of 4 and returns mEmpresaId, while an argument of 3 returns an
        ' empty string.
        If nVersion = -1 Then
            nVersion = mVersion
        End If
        If nVersion >= mEmpresaIdVersionMinima Then
            Return mEmpresaId
        Else
            Return ""
        End If
    End Function

    Public Shared Function CadenaEmpresaDescripcion() As String
        Return mEmpresaDescripcion
    End Function
#End Region

#Region " Terminales y cabeceras "

    Public Shared Function TipoDispositivoAplicacion() As TipoDispositivo
        Return mTipoDispositivoAplicacion
    End Function


#Region "Terminal por defecto"

    Public Shared ReadOnly Property TerminalPorDefecto As Decimal
        Get
            Return mTerminalDefecto
        End Get
    End Property

    ''' <summary>
    ''' Sets terminal 1 and marks it assigned without writing Codterm.ini, so a demo session leaves
    ''' the saved terminal unchanged.
    ''' </summary>
    Public Shared Sub TerminalPorDefectoDemo_Establecer()
        mTerminalDefecto = 1
        mTerminalDefectoAsignado = True
    End Sub

    ''' <summary>
    ''' The code is clamped to at least 1 before it is stored in memory and written over
    ''' Codterm.ini. For example, 0 or -4 both become 1. If the write fails, the clamped value stays
    ''' in memory but is reported as not assigned, and False is returned.
    ''' </summary>
    Public Shared Function TerminalPorDefecto_Establecer(ByVal codigo As Decimal) As Boolean
        Dim filename As String = Rutas.DatosAplicacion2_TodasLasEmpresas & "\Codterm.ini"
        mTerminalDefecto = Math.Max(1D, codigo)
        Try
            My.Computer.FileSystem.WriteAllText(filename, mTerminalDefecto.ToString("0"), False)
            mTerminalDefectoAsignado = True
            Return True
        Catch ex As Exception
            mTerminalDefectoAsignado = False
            Return False
        End Try
    End Function

    Public Shared Function TerminalPorDefecto_Asignado() As Boolean
        Return mTerminalDefectoAsignado
    End Function

    ''' <summary>
    ''' A missing file, or content that converts to 0, leaves terminal 1 marked as not assigned.
    ''' Unlike the setter, this does not clamp a negative value read from the file.
    ''' </summary>
    Public Shared Sub TerminalPorDefecto_Leer()
        Dim filename As String = Rutas.DatosAplicacion2_TodasLasEmpresas & "\Codterm.ini"
        mTerminalDefecto = 0
        If My.Computer.FileSystem.FileExists(filename) Then
            mTerminalDefecto = zDecimales.CDecRenverel(My.Computer.FileSystem.ReadAllText(filename), 0)
            mTerminalDefectoAsignado = True
        End If
        If mTerminalDefecto = 0 Then
            mTerminalDefecto = 1
            mTerminalDefectoAsignado = False
        End If
    End Sub

#End Region

    Public Shared Function IconoDeLaAplicacion() As Icon
        ' Any non-zero value of Mayorista selects the second icon.
        If Mayorista = 0 Then
            Return My.Resources.bdpappnew
        Else
            Return My.Resources.LorberiaApp
        End If
    End Function


#End Region

#End Region

#Region " Clases "

    Partial Public Class ConexBdp

        Private Shared xBloqueoSoyElPrimero As zBloqueoWCF

        Private mDescripcionConexion As String = ""

        ''' <summary>
        ''' The setter copies the text into ConexSql so that both objects report the same
        ''' description.
        ''' </summary>
        Public Property DescripcionConexion As String
            Get
                Return mDescripcionConexion
            End Get
            Set(value As String)
                mDescripcionConexion = value
                ConexSql.DescripcionConexion = value
            End Set
        End Property

        ''' <summary>
        ''' Every constructor and CopiarParametros replace this instance, so the initializer value
        ''' does not survive construction.
        ''' </summary>
        Private _ConexSql As ConexionSQL = New ConexionSQL
        Public ReadOnly Property ConexSql As ConexionSQL
            Get
                Return _ConexSql
            End Get
        End Property
        Public Property SqlBD As String()
            Get
                Return ConexSql.SqlBD
            End Get
            Set(value As String())
                ConexSql.SqlBD = value
            End Set
        End Property
        Public Property BaseDatosConexion As String
            Get
                Return ConexSql.BaseDatosConexion
            End Get
            Set(value As String)
                ConexSql.BaseDatosConexion = value
            End Set
        End Property


        ''' <summary>
        ''' Starts enabled. Only DescativarWCF or CopiarParametros change it, and when it is False
        ''' InicializarConexion skips the WCF client.
        ''' </summary>
        Private _WCF_Activo As Boolean = True
        Public ReadOnly Property WCF_Activo As Boolean
            Get
                Return _WCF_Activo
            End Get
        End Property

        Private _WCF_PuertoConexion As String
        Public Property WCF_PuertoConexion As String
            Get
                Return _WCF_PuertoConexion
            End Get
            Set
                _WCF_PuertoConexion = Value
            End Set
        End Property

        Private _WCF_IPconexion As String = ""
        Public Property WCF_IPconexion As String
            Get
                Return _WCF_IPconexion
            End Get
            Set(value As String)
                _WCF_IPconexion = value
            End Set
        End Property

        Private _Lice_IdMaquina As String
        Public ReadOnly Property Lice_IdMaquina As String
            Get
                Return _Lice_IdMaquina
            End Get
        End Property

        Private _Lice_Aplicacion As String
        Public ReadOnly Property Lice_Aplicacion As String
            Get
                Return _Lice_Aplicacion
            End Get
        End Property

        Private _Lice_IdLicencia As String
        Public ReadOnly Property Lice_IdLicencia As String
            Get
                Return _Lice_IdLicencia
            End Get
        End Property

        Private _Lice_DescLicencia As String
        Public ReadOnly Property Lice_DescLicencia As String
            Get
                Return _Lice_DescLicencia
            End Get
        End Property

        Private _EsConexionLinecontrol As Boolean = False
        Public Property EsConexionLinecontrol As Boolean
            Get
                Return _EsConexionLinecontrol
            End Get
            Set
                _EsConexionLinecontrol = Value
            End Set
        End Property

        ''' <summary>
        ''' Licence fields are set only here or copied by CopiarParametros; every constructor starts
        ''' them empty.
        ''' </summary>
        Public Sub SetInfoLic(idmac As String, idApli As String, idLic As String, desclic As String)
            _Lice_IdMaquina = idmac
            _Lice_Aplicacion = idApli
            _Lice_IdLicencia = idLic
            _Lice_DescLicencia = desclic
        End Sub

        Public Sub New()
            _ConexSql = New ConexionSQL()
            _Lice_IdMaquina = ""
            _Lice_Aplicacion = ""
            _Lice_IdLicencia = ""
            _Lice_DescLicencia = ""
        End Sub

        Public Sub New(conexionsql As ConexionSQL)
            _ConexSql = New ConexionSQL(conexionsql)
            _Lice_IdMaquina = ""
            _Lice_Aplicacion = ""
            _Lice_IdLicencia = ""
            _Lice_DescLicencia = ""
        End Sub


        ''' <summary>
        ''' Builds a connection from a remote-connections row. The WCF port is stored as an integer
        ''' string, broadcast is set inactive with the row's port, and the connection is marked as
        ''' not Linecontrol.
        ''' </summary>
        Public Sub New(dr As DsConexionesRemotas.ConexionesRemotasRow)
            _ConexSql = New ConexionSQL(dr)
            WCF_IPconexion = dr.IpWcf
            WCF_PuertoConexion = dr.PuertoWcf.ToString("0")
            DescripcionConexion = dr.Descripcion
            ClienteBroadcastActivo = False
            ClienteBroadcast_PuertoConexion = dr.PuertoBroadcast
            EsConexionLinecontrol = False
            _Lice_IdMaquina = ""
            _Lice_Aplicacion = ""
            _Lice_IdLicencia = ""
            _Lice_DescLicencia = ""
        End Sub

        Public Sub DescativarWCF()
            _WCF_Activo = False
        End Sub

        ''' <summary>
        ''' Replaces _ConexSql with a new ConexionSQL built from C's instead of sharing C's object.
        ''' Because that happens before the DescripcionConexion setter runs, the description lands
        ''' in the new SQL object.
        ''' </summary>
        Public Sub CopiarParametros(C As ConexBdp)
            _ConexSql = New ConexionSQL(C.ConexSql)
            _WCF_Activo = C.WCF_Activo
            _WCF_IPconexion = C.WCF_IPconexion
            _WCF_PuertoConexion = C.WCF_PuertoConexion
            DescripcionConexion = C.DescripcionConexion

            _Lice_IdMaquina = C.Lice_IdMaquina
            _Lice_Aplicacion = C.Lice_Aplicacion
            _Lice_IdLicencia = C.Lice_IdLicencia
            _Lice_DescLicencia = C.Lice_DescLicencia

            mClienteBroadcast_Activo = C.ClienteBroadcastActivo
            mClienteBroadcast_PuertoConexion = C.ClienteBroadcast_PuertoConexion

            _EsConexionLinecontrol = C.EsConexionLinecontrol
        End Sub

        Public Function CadenaConexionServer() As String
            Return ConexSql.CadenaConexionMaster
        End Function


        Public Function DameTableAdapterServer() As zTableAdapter
            Return New zTableAdapter(ConexSql.CadenaConexionMaster)
        End Function

        Public Function PuedoConectarConBD() As Boolean
            Return ConexSql.PuedoConectarConBD()
        End Function


        Public Function PuedoConectarConServerSQL() As Boolean
            Return ConexSql.PuedoConectarConServerSQL
        End Function

        Public Function ComprobarSiBDRegistrada() As Boolean
            Return ConexSql.ComprobarSiBDRegistrada()
        End Function

        Public Function DameConexionSqlAbierta() As System.Data.SqlClient.SqlConnection
            Return ConexSql.DameConexionSqlAbierta()
        End Function

        ''' <summary>
        ''' Or evaluates both checks and is True if either the SQL or the WCF end is local.
        ''' EsConexionLocal needs both ends local. For example, a local SQL server with a remote WCF
        ''' address gives True here, False from EsConexionLocal and True from EsConexionRemota.
        ''' </summary>
        Public Function DatosOBloqueoLocal() As Boolean
            Return EsConexionSqlLocal() Or EsConexionWcfLocal()
        End Function

        Public Function EsConexionLocal() As Boolean
            Return EsConexionSqlLocal() And EsConexionWcfLocal()
        End Function

        Public Function EsConexionRemota() As Boolean
            Return Not EsConexionLocal()
        End Function

        Public Function EsConexionSqlLocal() As Boolean
            Return ConexSql.EsConexionLocal()
        End Function

        Public Function EsConexionLAN() As Boolean
            ' Both the SQL machine and the WCF address must pass EsFormatoIpLan; one public
            ' address makes the connection non-LAN.
            Return EsFormatoIpLan(ConexSql.Maquina) AndAlso EsFormatoIpLan(WCF_IPconexion)
        End Function

        Public Function EsConexionSqlRemota() As Boolean
            Return Not EsConexionSqlLocal()
        End Function

        Public Function EsConexionWcfLocal() As Boolean
            Return EsMaquinaLocal(WCF_IPconexion)
        End Function

        Public Function EsConexionWcfRemota() As Boolean
            Return Not EsConexionWcfLocal()
        End Function


        ''' <summary>
        ''' Written by CopiarParametros directly from the source's broadcast properties.
        ''' </summary>
        Private mClienteBroadcast_Activo As Boolean

        Private mClienteBroadcast_PuertoConexion As Integer = 0


        ''' <summary>
        ''' Loopback and IPv6 link-local or site-local addresses count as private, and any other
        ''' non-IPv4 address does not. IPv4 addresses go to the range check, and any exception gives
        ''' False.
        ''' </summary>
        Private Shared Function IsPrivateIP(ip As Net.IPAddress) As Boolean
            Try
                If Net.IPAddress.IsLoopback(ip) Or ip.IsIPv6LinkLocal Or ip.IsIPv6SiteLocal Then
                    Return True
                ElseIf ip.AddressFamily <> Net.Sockets.AddressFamily.InterNetwork Then
                    Return False
                Else
                    Return IsIPV4Private(ip)
                End If
            Catch ex As Exception
                Return False
            End Try
        End Function

        Private Shared Function IsIPV4Private(ipv4 As Net.IPAddress) As Boolean
            Try
                Dim addrbytes() As Integer = (From s As String In ipv4.ToString.Split(New String() {"."}, StringSplitOptions.RemoveEmptyEntries) Select Int32.Parse(s)).ToArray
                If (addrbytes(0) = 10) OrElse (addrbytes(0) = 172 AndAlso addrbytes(1) >= 16 AndAlso addrbytes(1) <= 31) OrElse (addrbytes(0) = 192 AndAlso addrbytes(1) = 168) OrElse (addrbytes(0) = 169 AndAlso addrbytes(1) = 254) Then
                    Return True
                Else
                    Return False
                End If
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Shared Function EsFormatoMaquinaLanMto(NombreOIPMaquina As String) As Boolean
            ' An empty or Nothing value is accepted here, whereas EsFormatoMaquinaLan is called
            ' only with a value present.
            If String.IsNullOrEmpty(NombreOIPMaquina) Then
                Return True
            Else
                Return EsFormatoMaquinaLan(NombreOIPMaquina)
            End If
        End Function

        Public Shared Function EsFormatoMaquinaLan(NombreOIPMaquina As String) As Boolean
            Dim regex_nombremaquina As New System.Text.RegularExpressions.Regex("^[a-zA-Z0-9-_]+$")
            If regex_nombremaquina.Match(NombreOIPMaquina).Success Then
                Return True
            Else
                Return EsFormatoIpLan(NombreOIPMaquina)
            End If
        End Function

    End Class

#End Region

#Region "Control Reconexiones OffLine"

    ''' <summary>
    ''' Both flags are cleared at the start of each InicializarConexion. _EstoyDesconectado becomes
    ''' True only after the user accepts a temporary local connection and then suppresses the
    ''' reconnection notice.
    ''' </summary>
    Private Shared _EstoyDesconectado As Boolean
    Private Shared _ActualizarContadoresCentral As Boolean

    Public Shared ReadOnly Property EstoyDesconectado As Boolean
        Get
            Return _EstoyDesconectado
        End Get
    End Property

    Public Shared ReadOnly Property ActualizarContadoresCentral As Boolean
        Get
            Return _ActualizarContadoresCentral
        End Get
    End Property

    ''' <summary>
    ''' Set by ControlReconexionesInicializar under DatosAplicacion2, unlike Codterm.ini, which
    ''' lives in the folder shared by all companies.
    ''' </summary>
    Private Shared FicheroControlConex As String

    Public Shared Sub ControlReconexionesInicializar()
        _EstoyDesconectado = False
        _ActualizarContadoresCentral = False
        FicheroControlConex = Rutas.DatosAplicacion2 & "\CrtConex.ini"
    End Sub

    ''' <summary>
    ''' With no marker file this returns True. If the marker exists, the user is asked with No as
    ''' the default: anything but Yes returns False and keeps the marker, and Yes deletes it and
    ''' returns True.
    ''' </summary>
    Public Shared Function ControlReconexionesDescartarDatosDesconexion() As Boolean
        If ControlReconexionesExisteTestigo() Then
            If zInterCU.MessageBoxRENVEREL(TRADUCC.Traduc(13805) & vbCrLf & vbCrLf & TRADUCC.Traduc(11418), zClsTraducConfig.KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) <> DialogResult.Yes Then
                Return False
            Else
                ControlReconexionesBorrarTestigo()
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Any file system exception is swallowed and reported as no marker.
    ''' </summary>
    Public Shared Function ControlReconexionesExisteTestigo() As Boolean
        Try
            If My.Computer.FileSystem.FileExists(FicheroControlConex) Then
                Return True
            End If
        Catch ex As Exception
        End Try
        Return False
    End Function

    Public Shared Sub ControlReconexionesCrearTestigo()
        Try
            ' Writes the current time and overwrites any earlier marker. The code here checks only
            ' whether the file exists, not what it contains, and write errors are ignored.
            My.Computer.FileSystem.WriteAllText(FicheroControlConex, DateTime.Now.ToString, False)
        Catch ex As Exception
        End Try
    End Sub

    Public Shared Sub ControlReconexionesBorrarTestigo()
        Try
            ' Checks for the file before deleting it, and ignores any error, so the call can be
            ' made whether or not a marker exists.
            If My.Computer.FileSystem.FileExists(FicheroControlConex) Then My.Computer.FileSystem.DeleteFile(FicheroControlConex)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Remote FileSystem"

    ''' <summary>
    ''' Cached instance returned by RemoteFileSystem. It is rebuilt whenever the WCF client's
    ''' current address differs from the one seen on the previous call.
    ''' </summary>
    Private Shared bdpFilesystem As BDPFileSystemBase
    Public Shared Function RemoteFileSystem() As BDPFileSystemBase
        Dim direccion As String = ""
        If mWCF_Cliente IsNot Nothing Then
            direccion = mWCF_Cliente.DameDireccionUtilizada
        End If

        ' If the first call has the client on address A, the cache is built as a WCFFileSystem and
        ' reused while the address stays A. When the client reports B, a new instance is built.
        If UltimaDireccionWCF <> direccion Then
            bdpFilesystem = Nothing
        End If
        UltimaDireccionWCF = direccion

        ' Without a WCF client the address stays empty, so a LocalFileSystem is created once and
        ' reused until a client address appears.
        If bdpFilesystem Is Nothing Then
            If mWCF_Cliente IsNot Nothing Then
                bdpFilesystem = New WCFFileSystem
            Else
                bdpFilesystem = New LocalFileSystem()
            End If
        End If
        Return bdpFilesystem
    End Function
    ''' <summary>
    ''' Last address seen by RemoteFileSystem, compared on each call to decide whether the cached
    ''' instance is still valid.
    ''' </summary>
    Private Shared UltimaDireccionWCF As String = ""
#End Region

End Class
